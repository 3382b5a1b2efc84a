Public Class BuildTools
    ''' <summary>
    ''' Start folder and filter shared by all four browse buttons.
    ''' </summary>
    Dim defaultDirectory As String = "c:\valmezo\"
    Dim defaultFile As String = "*.*"
#Region "Public methods"
    Private Sub ForcedReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        HT503ForcedReset(ForcedResetIP.Text, ForcedResetPassword.Text)
    End Sub
    Private Sub HT503ForcedReset(ByVal ipAddress, ByVal password)
        ' Hyper Terminal script: 
        ' 1) pings IP_of_device
        ' 2) if successfull, opens telnet session
        ' 3) sends /r/nreset 6789 <reset code>\r\n
        ' 4) (figured out some constants for this part)
        ' 5) waits for IP_of_device to ping
        ' 6) once successfull (return again) sends telnet session
        ' 7) waits for expect "Username" (returns)
        ' 8) sends "annex"
        ' 9) waits for expect "password"
        '10) sends ""
        '11) waits for expect ">"
        '12) sends "mul <ip_address>"
        '13) waits for expect "ns_addr "
        '14) sends "192.168.2.1"
        '15) waits for expect "Bcast addr "
        '16) sends "255.255.255.0"
        '17) waits for expect "Use RARP"
        '18) sends "n"
        '19) waits for expect "Use BOOTP"
        '20) sends "n"
        '21) waits for expect "[y,n]: "
        '22) sends "y"
        '23) waits for expect "[y,n]: "
        '24) sends "y"
        '25) waits for expect "Reset the device to complete"
        '26) sends "exit"
        '
        ' Since we need to set the unit back to a 192.168.2.1 IP I put that in the vb script below
        ' Lets also put in a call to reset anyway to verify everything is good, if this is just a
        ' reset, we can wait for a cycle here or somthing.

        Dim resetIP As String = My.Settings.ForcedResetIP

        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        Try
            TUtil.Status.Text = "Forced Reset..."
            TUtil.StartProgressBar()
            TUtil.StartWaitCursor()
            ' Nothing is sent unless the adapter answers a ping first; when it doesn't, only the
            ' log and status lines change.
            If Util.Ping(ipAddress) Then
                HT503.HT503Telnet.Connect(ipAddress, password, ">")
                ' If the keypad update lock is set, it is cleared, committed and the adapter
                ' rebooted before the reset is attempted.
                If HT503.HT503Telnet.Config.LockKeypadUpdate = True Then
                    ' Lock Keypad Update needs to be changed in order to do reset
                    HT503.HT503Telnet.Config.LockKeypadUpdate = False
                    HT503.HT503Telnet.Config.Commit()
                    HT503.HT503Telnet.Reboot(ipAddress)
                End If
                ' Connects again on both paths, so Reset always runs on a new session, including
                ' after a reboot.
                HT503.HT503Telnet.Connect(ipAddress, password, ">")
                HT503.HT503Telnet.Reset(resetIP)
            End If
        Catch ex As Exception
            ' Any failure in the sequence is logged with its stack trace and not rethrown, so the
            ' click handler never sees it.
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            ' Runs on success, failure and a failed ping alike, so the progress bar and wait
            ' cursor are always stopped and the status always ends with "done".
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            TUtil.StopProgressBar()
            TUtil.StopWaitCursor()
            TUtil.Status.Text = "Forced Reset...done"
        End Try
    End Sub
    Private Sub Network_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Network.Show()
    End Sub
    Private Sub btnEncryptFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEncryptFile.Click
        Encryption.EncryptFile(tbEncryptInFile.Text, tbEncryptOutFile.Text)
    End Sub

    Private Sub btnBrowseEncryptInFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowseEncryptInFile.Click
        tbEncryptInFile.Text = Files.BrowseFilename(defaultDirectory, defaultFile)
    End Sub

    Private Sub btnBrowseEncryptOutFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowseEncryptOutFile.Click
        tbEncryptOutFile.Text = Files.BrowseFilename(defaultDirectory, defaultFile)
    End Sub

    Private Sub btnDecryptFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDecryptFile.Click
        Encryption.DecryptFile(tbDecryptInFile.Text, tbDecryptOutFile.Text)
    End Sub

    Private Sub btnBrowseDecryptInFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowseDecryptInFile.Click
        tbDecryptInFile.Text = Files.BrowseFilename(defaultDirectory, defaultFile)
    End Sub

    Private Sub btnBrowseDecryptOutFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBrowseDecryptOutFile.Click
        tbDecryptOutFile.Text = Files.BrowseFilename(defaultDirectory, defaultFile)
    End Sub
#End Region
End Class
