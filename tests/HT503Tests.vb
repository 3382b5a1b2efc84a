''' <summary>
''' Tests the HT503 repair screen against the remote tel adapter. The constructor runs before every
''' test, opening the repair screen, choosing HT503, entering the address and user and clicking
''' Button5, so each test starts with that form set up for that device. Tests then click the
''' numbered buttons and compare text boxes with DeviceState values or with files they write
''' themselves.
''' </summary>
<Collection("App")>
Public Class HT503Tests

    ''' <summary>
    ''' Device key for DeviceState, built from the tel prefix and the remote tel address.
    ''' </summary>
    Private ReadOnly tel As String = "tel-" & Settings.RemoteTelIP

    Public Sub New()
        Ui(Sub()
               Forms.TUtil.tsRepair.PerformClick()
               Forms.Repair.btnHT503.PerformClick()
               Forms.HT503.TextBox12.Text = Settings.RemoteTelIP
               Forms.HT503.TextBox13.Text = "admin"
               Forms.HT503.Button5.PerformClick()
           End Sub)
    End Sub

    <Fact>
    Public Sub StatusButtonsReadVersionMacAndMode()
        Ui(Sub()
               Forms.HT503.Button3.PerformClick()
               Forms.HT503.Button4.PerformClick()
               Forms.HT503.Button27.PerformClick()
           End Sub)
        Assert.Equal(DeviceState(tel, "version"), Ui(Function() Forms.HT503.TextBox10.Text))
        Assert.Equal(DeviceState(tel, "mac"), Ui(Function() Forms.HT503.TextBox11.Text))
        Assert.Equal("main", Ui(Function() Forms.HT503.TextBox31.Text))
    End Sub

    <Fact>
    Public Sub ConfigSettersWriteWhatGettersReadAfterCommit()
        Ui(Sub()
               Dim h = Forms.HT503
               ' Every setter click comes before the later button clicks, so the asserts check
               ' values read back after the writes; key 207 on the device is expected to hold the
               ' server address afterwards.
               h.TextBox44.Text = "169.254.0.1"
               h.Button46.PerformClick()
               h.ComboBox3.Text = "WARNING"
               h.Button44.PerformClick()
               h.CheckBox3.Checked = True
               h.Button22.PerformClick()
               h.Button33.PerformClick()
               h.Button47.PerformClick()
               h.Button45.PerformClick()
               h.Button23.PerformClick()
           End Sub)
        Assert.Equal("169.254.0.1", DeviceState(tel, "config", "207"))
        Assert.Equal("169.254.0.1", Ui(Function() Forms.HT503.TextBox45.Text))
        Assert.Equal("WARNING", Ui(Function() Forms.HT503.TextBox43.Text))
        Assert.True(Ui(Function() Forms.HT503.CheckBox4.Checked))
    End Sub

    <Fact>
    Public Sub UpgradeModeKeepsTheUrlAndSkipsTheCurrentVersion()
        Dim log As String = Logged(Sub()
                                       Dim h = Forms.HT503
                                       h.TextBox19.Text = "http://169.254.0.1/ht503fw.bin"
                                       h.Button31.PerformClick()
                                       h.Button32.PerformClick()
                                       ' The target version equals the adapter's current one, so
                                       ' Button34 should log the skip message rather than upgrade.
                                       h.TextBox36.Text = DeviceState(tel, "version")
                                       h.Button34.PerformClick()
                                   End Sub)
        Assert.Equal("http://169.254.0.1/ht503fw.bin", Ui(Function() Forms.HT503.TextBox35.Text))
        Assert.Contains("Firmware Upgrade Skipped - Version is Current: " & DeviceState(tel, "version"), log)
    End Sub

    <Fact>
    Public Sub UnsetKeyReadsEmptyAndLaterReadsStayInStep()
        Ui(Sub()
               Dim h = Forms.HT503
               ' An empty key is read into a result box preset to old; the box must end empty, and
               ' the Button3 read after it must still return the version, showing the empty answer
               ' did not shift later replies.
               h.TextBox22.Text = ""
               h.Button24.PerformClick()
               h.TextBox28.Text = "old"
               h.Button25.PerformClick()
               h.Button3.PerformClick()
           End Sub)
        Assert.Equal("", Ui(Function() Forms.HT503.TextBox28.Text))
        Assert.Equal(DeviceState(tel, "version"), Ui(Function() Forms.HT503.TextBox10.Text))
    End Sub

    <Fact>
    Public Sub UpgradeFirmwareBootsTheImageOfTheNewVersion()
        Dim folder As String = Path.GetFullPath("firmware") & "/"
        Directory.CreateDirectory(folder)
        IO.File.WriteAllText(folder & "ht503fw.bin", "HT503 image 1.0.9.9")
        Ui(Sub()
               Dim h = Forms.HT503
               h.TextBox29.Text = "169.254.0.1"
               h.TextBox27.Text = Settings.RemoteTelIP
               h.TextBox26.Text = "admin"
               h.TextBox25.Text = folder
               h.TextBox24.Text = "1.0.9.9"
               h.Button21.PerformClick()
               h.Button5.PerformClick()
               h.Button3.PerformClick()
           End Sub)
        Assert.Equal("1.0.9.9", Ui(Function() Forms.HT503.TextBox10.Text))
    End Sub

    <Fact>
    Public Sub ResetRestoresTheFactoryValues()
        ' Appends entries that differ from factory values; after the reset and restart the whole
        ' config must equal the factory copy again.
        IO.File.AppendAllText(DevicePath(tel, "config"), "207=10.0.0.9" & vbLf & "238=0" & vbLf)
        Ui(Sub()
               Forms.HT503.TextBox34.Text = Settings.RemoteTelIP
               Forms.HT503.Button28.PerformClick()
           End Sub)
        AwaitRestart(Settings.RemoteTelIP)
        Assert.Equal(DeviceState(tel, "factory"), DeviceState(tel, "config"))
    End Sub

    <Fact>
    Public Sub GenerateConfigFileWritesTheEncodedFile()
        Dim folder As String = Path.GetTempPath()
        IO.File.WriteAllText(Path.Combine(folder, "gen.txt"), "P30=time" & vbLf & "P63=1" & vbLf)
        Ui(Sub()
               Dim h = Forms.HT503
               h.TextBox8.Text = folder
               h.TextBox7.Text = "gen.txt"
               h.TextBox6.Text = "cfg"
               ' The output name is TextBox6's prefix followed by TextBox9's text, giving the
               ' cfg000B82000001 file read below.
               h.TextBox9.Text = "000B82000001"
               h.Button2.PerformClick()
           End Sub)
        Dim data As Byte() = IO.File.ReadAllBytes(Path.Combine(folder, "cfg000B82000001"))
        ' The first 16 bytes are skipped and trailing NUL padding trimmed; the two key lines
        ' should come out joined by & with gnkey=0b82 appended.
        Assert.Equal("P30=time&P63=1&gnkey=0b82", Text.Encoding.ASCII.GetString(data, 16, data.Length - 16).TrimEnd(ChrW(0)))
    End Sub

End Class
