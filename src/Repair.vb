''' <summary>
''' Opens the device tool screens, one button each.
''' </summary>
Public Class Repair

    ''' <summary>
    ''' Each button shows the form's default instance, so repeated clicks reuse one window; a closed
    ''' one is created again on the next click.
    ''' </summary>
    Private Sub HT503_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHT503.Click
        HT503.Show()
    End Sub

    ''' <summary>
    ''' Install opens its radio sessions through this form's MasterRadio and RemoteRadio.
    ''' </summary>
    Private Sub SSH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSSH.Click
        SSH.Show()
    End Sub

    ''' <summary>
    ''' HT503Telnet.Upgrade.Version upgrades the host held in this form's wodTelnet.
    ''' </summary>
    Private Sub Telnet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTelnet.Click
        Telnet.Show()
    End Sub

    ''' <summary>
    ''' WS5.Radio uploads config files and firmware images through this form.
    ''' </summary>
    Private Sub SCP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSCP.Click
        SCP.Show()
    End Sub

    Private Sub HTTP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHTTP.Click
        HTTP.Show()
    End Sub

    Private Sub Files_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFiles.Click
        Files.Show()
    End Sub

    Private Sub Encryption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEncryption.Click
        Encryption.Show()
    End Sub

    ''' <summary>
    ''' Startup calls this form's AppRunningAsAdmin for the start check.
    ''' </summary>
    Private Sub Sys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSys.Click
        Sys.Show()
    End Sub

    Private Sub ControlTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnControlTest.Click
        ControlTest.Show()
    End Sub

    Private Sub Templates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTemplates.Click
        Templates.Show()
    End Sub

End Class
