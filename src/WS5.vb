''' <summary>
''' The two WS5 radios. Master and Remote differ only in the SSH session they read through: Info
''' reads from the session that SSH.MasterRadio or SSH.RemoteRadio holds open (the callers connect
''' before and disconnect after), Config uploads over SCP, Firmware upgrades over SCP.
''' </summary>
Public Class WS5

    Public Class Master
        Public Shared ReadOnly Info As New Radio(AddressOf SSH.MasterRadio.Connect, AddressOf SSH.MasterRadio.SendCommand, AddressOf SSH.MasterRadio.Disconnect)
        Public Shared ReadOnly Config As Radio = Info
        Public Shared ReadOnly Firmware As Radio = Info
    End Class

    Public Class Remote
        Public Shared ReadOnly Info As New Radio(AddressOf SSH.RemoteRadio.Connect, AddressOf SSH.RemoteRadio.SendCommand, AddressOf SSH.RemoteRadio.Disconnect)
        Public Shared ReadOnly Config As Radio = Info
        Public Shared ReadOnly Firmware As Radio = Info
    End Class

    Public Class Radio
        Private ReadOnly connect As Func(Of Object, Object, Object, Object, Object)
        Private ReadOnly sendCommand As Func(Of Object, Object)
        Private ReadOnly disconnect As Action

        Public Sub New(ByVal connect As Func(Of Object, Object, Object, Object, Object), ByVal sendCommand As Func(Of Object, Object), ByVal disconnect As Action)
            Me.connect = connect
            Me.sendCommand = sendCommand
            Me.disconnect = disconnect
        End Sub

        ''' <summary>
        ''' One value of the radio's mca-status key=value lines, or "0" when it isn't there.
        ''' </summary>
        Private Function Status(ByVal key As String) As String
            Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & " " & key & vbCrLf)
            Try
                Dim value As String = Util.InfoFromString(sendCommand("mca-status"), key & "=", vbLf)
                Log.Add(key & ": " & value & vbCrLf)
                Return value
            Finally
                Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            End Try
        End Function

        Public Function SSID() As String
            Return Status("essid")
        End Function

        Public Function Channel() As String
            Return Status("channel")
        End Function

        ''' <summary>
        ''' In dBm, as the radio reports it; the config file holds dBm less 4.
        ''' </summary>
        Public Function Power() As String
            Return Status("txpower")
        End Function

        Public Function Signal() As String
            Return Status("signal")
        End Function

        ''' <summary>
        ''' Sends the config file as the radio's /tmp/system.cfg with ssid as its group ID, then saves
        ''' it and reboots the radio, waiting for it at the address the file gives.
        ''' </summary>
        Public Sub Upload(ByVal ip As String, ByVal user As String, ByVal pass As String, ByVal file As String, ByVal ssid As String)
            Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Try
                Dim sent As String = file
                If ssid <> "" Then
                    sent = file & ".ssid"
                    Dim text As String = System.IO.File.ReadAllText(file)
                    text = System.Text.RegularExpressions.Regex.Replace(text, "(?m)^wireless\.1\.ssid=[^\r\n]*", "wireless.1.ssid=" & ssid)
                    System.IO.File.WriteAllText(sent, text)
                    Log.Add("Group ID: " & ssid & vbCrLf)
                End If
                SCP.UploadFile(sent, "/tmp/system.cfg", ip, user, pass)
                SCP.Config(ip, user, pass, sent)
            Catch ex As Exception
                Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
                Log.Add(ex.StackTrace & vbCrLf)
            Finally
                Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            End Try
        End Sub

        ''' <summary>
        ''' Installs the firmware image unless the radio already runs newVersion.
        ''' </summary>
        Public Sub Upgrade(ByVal ip As String, ByVal user As String, ByVal pass As String, ByVal file As String, ByVal newVersion As String)
            Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Try
                connect(ip, user, pass, "#")
                Dim version As String = Status("firmwareVersion")
                disconnect()
                If version = newVersion Then
                    Log.Add("Firmware Upgrade Skipped - Version is Current: " & newVersion & vbCrLf)
                Else
                    SCP.UploadFile(file, "/tmp/fwupdate.bin", ip, user, pass)
                    SCP.Firmware(ip, user, pass)
                End If
            Catch ex As Exception
                Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
                Log.Add(ex.StackTrace & vbCrLf)
            Finally
                Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            End Try
        End Sub
    End Class

End Class
