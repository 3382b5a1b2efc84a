<Collection("App")>
Public Class NetworkTests

    Public Sub New()
        Ui(Sub()
               Forms.TUtil.tsBuildTools.PerformClick()
               Forms.BuildTools.Button6.PerformClick()
           End Sub)
    End Sub

    <Fact>
    Public Sub MyIPIsTheSitesLinkLocalAddress()
        Assert.Equal("169.254.0.1", Ui(Function() Forms.Network.MyIP()))
    End Sub

    <Fact>
    Public Sub PingRangeListsTheRespondersWithAMac()
        Dim log As String = Logged(Sub()
                                       Dim n = Forms.Network
                                       ' The range covers third octets 1 to 4 and fourth octets 10
                                       ' to 12, so 4 × 3 = 12 pings are expected.
                                       n.TextBoxStart1.Text = "127" : n.TextBoxStart2.Text = "0" : n.TextBoxStart3.Text = "1" : n.TextBoxStart4.Text = "10"
                                       n.TextBoxStop1.Text = "127" : n.TextBoxStop2.Text = "0" : n.TextBoxStop3.Text = "4" : n.TextBoxStop4.Text = "12"
                                       n.Button2.PerformClick()
                                   End Sub)
        Assert.Contains("12 sent", log)
        Assert.Contains("4 responses", log)
        ' Each responder line is the address, a tab, then the MAC with colons turned to dashes,
        ' ending in CRLF.
        Assert.Contains(Settings.MasterRadioIP & vbTab & DeviceState("radio-" & Settings.MasterRadioIP, "mac").Replace(":", "-") & vbCrLf, log)
        Assert.Contains(Settings.RemoteTelIP & vbTab & DeviceState("tel-" & Settings.RemoteTelIP, "mac").Replace(":", "-") & vbCrLf, log)
    End Sub

    <Fact>
    Public Sub PingRangeOverTheLinkLocalRangeEnds()
        ' Each third octet of the screen's default range (169.254.0.0 to 169.254.4.30): under Mono
        ' the program's low-memory check waits a second a ping, so the whole range takes minutes.
        Dim log As String = Logged(Sub()
                                       Dim n = Forms.Network
                                       ' Third octets 0 to 4 times fourth octets 0 and 1 give 5 ×
                                       ' 2 = 10 pings.
                                       n.TextBoxStart1.Text = "169" : n.TextBoxStart2.Text = "254" : n.TextBoxStart3.Text = "0" : n.TextBoxStart4.Text = "0"
                                       n.TextBoxStop1.Text = "169" : n.TextBoxStop2.Text = "254" : n.TextBoxStop3.Text = "4" : n.TextBoxStop4.Text = "1"
                                       n.Button2.PerformClick()
                                   End Sub)
        Assert.Contains("10 sent", log)
        ' The negative lookahead rejects an all-zero MAC, so the link-local address must be listed
        ' with a real one.
        Assert.Matches("169\.254\.0\.1" & vbTab & "(?!00-00-00-00-00-00)([0-9A-F]{2}-){5}[0-9A-F]{2}", log)
    End Sub

    <Fact>
    Public Sub PingRangeWithNothingToSendOrAnUnnamedAddressEnds()
        Dim log As String = Logged(Sub()
                                       Dim n = Forms.Network
                                       ' A stop octet below its start, then an empty stop box.
                                       n.TextBoxStart1.Text = "127" : n.TextBoxStart2.Text = "0" : n.TextBoxStart3.Text = "1" : n.TextBoxStart4.Text = "12"
                                       n.TextBoxStop1.Text = "127" : n.TextBoxStop2.Text = "0" : n.TextBoxStop3.Text = "1" : n.TextBoxStop4.Text = "10"
                                       n.Button2.PerformClick()
                                       ' Clearing the stop box should likewise send nothing.
                                       n.TextBoxStop4.Text = ""
                                       n.Button2.PerformClick()
                                       ' An address with no name, whose ping Mono cannot start.
                                       n.TextBoxStart3.Text = "5" : n.TextBoxStop3.Text = "5" : n.TextBoxStop4.Text = "12"
                                       n.Button2.PerformClick()
                                   End Sub)
        ' Multiline lets ^ match at each line start, so this counts runs that logged 0 sent: one
        ' for each of the three clicks.
        Assert.Equal(3, Text.RegularExpressions.Regex.Matches(log, "^0 sent", Text.RegularExpressions.RegexOptions.Multiline).Count)
    End Sub

    <Fact>
    Public Sub SetAddressesChangesTheLanInterface()
        Try
            Ui(Sub()
                   Dim n = Forms.Network
                   ' Button4 comes first, then two address and mask pairs, the gateway and DNS are
                   ' applied together with Button1.
                   n.Button4.PerformClick()
                   n.TextBoxIP1.Text = "169.254.0.1" : n.TextBoxMask1.Text = "255.255.0.0"
                   n.TextBoxIP2.Text = "10.9.8.7" : n.TextBoxMask2.Text = "255.0.0.0"
                   n.TextBoxGate.Text = "169.254.0.254" : n.TextBoxDNS.Text = "169.254.0.253"
                   n.Button1.PerformClick()
               End Sub)
            Dim text As String = Ui(Function() Global.TUtil.Network.IPConfig.All())
            Assert.Contains("IP Address. . . . . . . . . . . . : 10.9.8.7 ", text)
            Assert.Contains("DNS Servers . . . . . . . . . . . : 169.254.0.253", text)
            Assert.Contains("10.9.8.7", Ui(Function() String.Join(",", Global.TUtil.Network.IPConfig.IPAddresses().Cast(Of String))))
            Assert.False(Ui(Function() Global.TUtil.Network.IPConfig.IsDHCP()))
            ' Button3 puts the interface back on DHCP, after which the second address must be
            ' gone.
            Ui(Sub() Forms.Network.Button3.PerformClick())
            Assert.True(Ui(Function() Global.TUtil.Network.IPConfig.IsDHCP()))
            Assert.DoesNotContain("10.9.8.7", Ui(Function() Global.TUtil.Network.IPConfig.All()))
        Finally
            ' Restores lan to the single link-local address however the test ended, since later
            ' tests expect 169.254.0.1.
            Process.Start("sh", "-c 'ip addr flush dev lan; ip addr add 169.254.0.1/16 dev lan'").WaitForExit()
        End Try
    End Sub

    <Fact>
    Public Sub ArpButtonsClearAndShowTheTable()
        ' The master radio is pinged first, so its address has been resolved before the ARP
        ' buttons clear and show the table.
        Ui(Sub() Global.TUtil.Util.Ping(Settings.MasterRadioIP))
        Dim log As String = Logged(Sub()
                                       Forms.Network.Button10.PerformClick()
                                       Forms.Network.Button9.PerformClick()
                                   End Sub)
        Assert.Contains(">Show ARP Cache", log)
        Assert.Contains("Ok.", log)
    End Sub

    <Fact>
    Public Sub WaitForValidIPReturnsOnceAnAddressIsListed()
        Dim log As String = Logged(Sub()
                                       Forms.Network.Button5.PerformClick()
                                       Forms.Network.Button6.PerformClick()
                                   End Sub)
        ' Once an address is listed, the wait should report the link-local address as address 0.
        Assert.Contains("IP Address 0 : 169.254.0.1", log)
    End Sub

End Class
