''' <summary>
''' Checks the install screen's start buttons. A started radio should show its signal both in a text
''' box and on a gauge, whose level, minimum and maximum all equal that one reading. A radio that is
''' powered off should raise a no-response message, with power restored in Finally.
''' </summary>
<Collection("App")>
Public Class InstallTests

    <Fact>
    Public Sub StartShowsTheSignalInTheBoxAndOnTheGauge()
        Ui(Sub()
               Forms.TUtil.tsInstall.PerformClick()
               Forms.Install.btnRemoteRadioStart.PerformClick()
           End Sub)
        ' Same formula as the check screen: a txpower of 17 gives 17 + 4 - 85 = -64.
        Dim signal As Integer = CInt(DeviceState("radio-" & Settings.RemoteRadioIP, "system.cfg", "txpower")) + 4 - 85
        Assert.Equal(signal.ToString(), Ui(Function() Forms.Install.tbRemoteRadioSignal.Text))
        ' The gauge puts a level on row RangeMax - level of its 100-row range.
        Assert.Equal(-signal, Ui(Function() Forms.Install.gaugeRemoteRadio.Val.Y1))
        ' Each level reads back as the value it was set to.
        Assert.Equal(signal, Ui(Function() Forms.Install.gaugeRemoteRadio.Level))
        Assert.Equal(signal, Ui(Function() Forms.Install.gaugeRemoteRadio.MinLevel))
        Assert.Equal(signal, Ui(Function() Forms.Install.gaugeRemoteRadio.MaxLevel))
    End Sub

    <Fact>
    Public Sub StartOfARadioThatDoesNotAnswerTellsTheUser()
        Power(Settings.MasterRadioIP, False)
        Try
            Messages.Clear()
            Ui(Sub()
                   Forms.TUtil.tsInstall.PerformClick()
                   Forms.Install.btnMasterRadioStart.PerformClick()
               End Sub)
            Assert.Contains(Messages, Function(m) m.Contains("No response from Master Radio"))
        Finally
            Power(Settings.MasterRadioIP, True)
        End Try
    End Sub

End Class
