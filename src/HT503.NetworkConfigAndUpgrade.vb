' Reads and writes numbered device settings over a telnet command session, and drives a firmware
' upgrade through the same session. Each Config property sends "get N" or "set N value" commands
' through SendCommand, waits for the ">" prompt, and extracts the value after "N = " up to a
' carriage return with Util.InfoFromString. Every accessor follows the same pattern. It logs entry
' with ">", switches into config mode only when Mode() reports otherwise, and calls Leave() in
' Finally, so the session is exited after every single read or write, even when an exception
' occurs. Getters turn numeric codes into names and setters map names back, so callers only see
' the text forms. Upgrade.Start must be able to reach the device by ping afterwards, because it
' blocks until replies come back from the given address.
Option Explicit On

Partial Public Class HT503
    Inherits System.Windows.Forms.Form

    Partial Public Class HT503Telnet
        Partial Public Class Config
            Public Shared Property SubnetMask
                Get
                    ' Each accessor writes a ">" line on entry and a "<" line in Finally, so a log
                    ' trace shows nested calls as matched pairs.
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Try
                        ' Entering config mode is skipped when the session is already there, which
                        ' avoids sending the mode command twice; the Finally block still leaves
                        ' unconditionally.
                        If Not Mode() = "config" Then Enter()

                        ' The mask is stored as four separate numbered settings, 13 through 16,
                        ' one per octet, and each is fetched with its own round trip.
                        Dim command As String = "get 13"
                        Dim k As String = "13 = "
                        Dim delim As String = vbCr

                        ' InfoFromString takes the reply text after the key "13 = " up to the
                        ' first carriage return, giving the bare octet.
                        Dim rtnstr As String = Util.InfoFromString(SendCommand(command, ">"), k, delim)

                        command = "get 14"
                        k = "14 = "
                        delim = vbCr
                        rtnstr = rtnstr & "." & Util.InfoFromString(SendCommand(command, ">"), k, delim)

                        command = "get 15"
                        k = "15 = "
                        delim = vbCr
                        rtnstr = rtnstr & "." & Util.InfoFromString(SendCommand(command, ">"), k, delim)

                        command = "get 16"
                        k = "16 = "
                        delim = vbCr
                        rtnstr = rtnstr & "." & Util.InfoFromString(SendCommand(command, ">"), k, delim)

                        Return rtnstr
                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                        Log.Add(ex.StackTrace + vbCrLf)
                        ' Because the property is untyped, a failed read returns the number 0
                        ' rather than a string, and callers must allow for that.
                        Return 0
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    End Try
                End Get

                Set(ByVal value)
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Try
                        If Not Mode() = "config" Then Enter()

                        ' Only a string that passes Network.IPAddressStringIsValid is split.
                        ' Anything else is logged and no set command is sent, so the device keeps
                        ' its old mask.
                        If Network.IPAddressStringIsValid(value) Then
                            Dim ipparts() As String = Split(value, ".")
                            Dim rtstr As String
                            ' The reply strings are assigned but not inspected, so a rejected
                            ' value on the device side does not raise an error here.
                            rtstr = SendCommand("set 13 " & ipparts(0), ">")
                            rtstr = SendCommand("set 14 " & ipparts(1), ">")
                            rtstr = SendCommand("set 15 " & ipparts(2), ">")
                            rtstr = SendCommand("set 16 " & ipparts(3), ">")
                        Else
                            Log.Add("Bad IPAddress" + vbCrLf)
                        End If
                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                        Log.Add(ex.StackTrace + vbCrLf)
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    End Try
                End Set
            End Property

            Public Shared Property NetworkMode
                Get
                    Dim command As String = "get 8"
                    Dim k As String = "8 = "

                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Try
                        If Not Mode() = "config" Then Enter()

                        ' Setting 8 holds the addressing mode as a small integer code.
                        Dim rtnstr As String = Util.InfoFromString(SendCommand(command, ">"), k, vbCr)
                        ' The reply text is compared numerically against the codes 0, 1 and 2. Any
                        ' other code falls through to the Return 0 below instead of a name.
                        Select Case rtnstr
                            Case 0
                                Return "DHCP"
                            Case 1
                                Return "Static"
                            Case 2
                                Return "PPPoE"
                        End Select
                        Return 0
                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                        Log.Add(ex.StackTrace + vbCrLf)
                        Return 0
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    End Try
                End Get

                Set(ByVal value)
                    Dim command As String = "set 8 "

                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Try
                        If Not Mode() = "config" Then Enter()
                        Dim modeset As String
                        ' The accepted names must match the getter's strings exactly, including
                        ' case, so a value read from NetworkMode can be written back unchanged.
                        Select Case value
                            Case "DHCP"
                                modeset = "0"
                            Case "Static"
                                modeset = "1"
                            Case "PPPoE"
                                modeset = "2"
                            Case Else
                                ' Any other value leaves modeset empty, so the command sent is
                                ' just "set 8 " with no value.
                                modeset = ""
                        End Select
                        Dim rtnstr As String = SendCommand(command & modeset, ">")
                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                        Log.Add(ex.StackTrace + vbCrLf)
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    End Try
                End Set
            End Property

            Public Shared Property DeviceMode
                Get
                    ' Setting 231 selects between the two device modes handled below.
                    Dim command As String = "get 231"
                    Dim k As String = "231 = "

                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Try
                        If Not Mode() = "config" Then Enter()

                        Dim rtnstr As String = Util.InfoFromString(SendCommand(command, ">"), k, vbCr)
                        ' Code 0 maps to "NAT" and 1 maps to "Bridge"; any other reply returns 0.
                        Select Case rtnstr
                            Case 0
                                Return "NAT"
                            Case 1
                                Return "Bridge"
                        End Select
                        Return 0
                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                        Log.Add(ex.StackTrace + vbCrLf)
                        Return 0
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    End Try
                End Get
                Set(ByVal value)
                    Dim command As String = "set 231 "
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Try
                        If Not Mode() = "config" Then Enter()
                        Dim modeset As String
                        Select Case value
                            Case "NAT"
                                modeset = "0"
                            Case "Bridge"
                                modeset = "1"
                            Case Else
                                ' An unrecognised name sends "set 231 " with nothing after it.
                                modeset = ""
                        End Select
                        Dim rtnstr As String = SendCommand(command & modeset, ">")
                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                        Log.Add(ex.StackTrace + vbCrLf)
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    End Try
                End Set
            End Property

            Public Shared Property SyslogServer
                Get
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Try
                        If Not Mode() = "config" Then Enter()

                        ' The syslog server is a single setting holding the whole address, so it
                        ' needs only one round trip, unlike the four-part subnet mask.
                        Dim command As String = "get 207"
                        Dim k As String = "207 = "
                        Dim delim As String = vbCr

                        Dim rtnstr As String = Util.InfoFromString(SendCommand(command, ">"), k, delim)

                        ' The raw text is returned as read. An unset server yields whatever
                        ' InfoFromString extracts from the reply.
                        Return rtnstr
                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                        Log.Add(ex.StackTrace + vbCrLf)
                        Return 0
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    End Try
                End Get

                Set(ByVal value)
                    Dim command As String = "set 207 "
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Try
                        If Not Mode() = "config" Then Enter()

                        ' A valid address is written directly after "set 207 ".
                        If Network.IPAddressStringIsValid(value) Then
                            Dim rtnstr As String = SendCommand(command + value, ">")
                        ElseIf value = String.Empty Then
                            Dim rtnstr As String = SendCommand("unset 207", ">")
                        Else
                            ' Any other text is logged and ignored, so nothing changes on the
                            ' device.
                            Log.Add("Bad IPAddress" + vbCrLf)
                        End If
                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                        Log.Add(ex.StackTrace + vbCrLf)
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    End Try
                End Set
            End Property

            Public Shared Property SyslogLevel
                Get
                    ' Setting 208 holds the syslog level as a code from 0 to 4.
                    Dim command As String = "get 208"
                    Dim k As String = "208 = "
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Try
                        If Not Mode() = "config" Then Enter()

                        Dim rtnstr As String = Util.InfoFromString(SendCommand(command, ">"), k, vbCr)
                        ' Codes run from 0 for "NONE" to 4 for "ERROR". The getter and setter use
                        ' the same table, so a name read here can be written back.
                        Select Case rtnstr
                            Case 0
                                Return "NONE"
                            Case 1
                                Return "DEBUG"
                            Case 2
                                Return "INFO"
                            Case 3
                                Return "WARNING"
                            Case 4
                                Return "ERROR"
                        End Select
                        Return 0
                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                        Log.Add(ex.StackTrace + vbCrLf)
                        Return 0
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    End Try
                End Get

                Set(ByVal value)
                    Dim command As String = "set 208 "
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Try
                        If Not Mode() = "config" Then Enter()
                        Dim modeset As String
                        Select Case value
                            Case "NONE"
                                ' The integer codes are converted to their digit strings when
                                ' assigned to modeset. For example, "WARNING" sends "set 208 3".
                                modeset = 0
                            Case "DEBUG"
                                modeset = 1
                            Case "INFO"
                                modeset = 2
                            Case "WARNING"
                                modeset = 3
                            Case "ERROR"
                                modeset = 4
                            Case Else
                                ' An unknown level name sends "set 208 " with no value.
                                modeset = ""
                        End Select
                        Dim rtnstr As String = SendCommand(command & modeset, ">")
                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                        Log.Add(ex.StackTrace + vbCrLf)
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    End Try
                End Set
            End Property

            Public Shared Property LockKeypadUpdate
                Get
                    ' Setting 88 is treated as a flag where only "1" counts as true.
                    Dim command As String = "get 88"
                    Dim k As String = "88 = "

                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Try
                        If Not Mode() = "config" Then Enter()

                        Dim rtnstr As String = Util.InfoFromString(SendCommand(command, ">"), k, vbCr)
                        ' Any reply other than exactly "1", including "0" or empty text, reads as
                        ' False.
                        If rtnstr = "1" Then
                            Return True
                        End If
                        Return False
                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                        Log.Add(ex.StackTrace + vbCrLf)
                        ' On an exception the getter returns 0, which callers comparing to False
                        ' will treat the same way.
                        Return 0
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    End Try
                End Get

                Set(ByVal value)
                    Dim command As String = "set 88 "

                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Try
                        If Not Mode() = "config" Then Enter()
                        Dim rtnstr As String
                        ' A true value writes 1 and anything else writes 0, so the flag always
                        ' receives one of those two digits.
                        If value = True Then
                            rtnstr = SendCommand(command & "1", ">")
                        Else
                            rtnstr = SendCommand(command & "0", ">")
                        End If
                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                        Log.Add(ex.StackTrace + vbCrLf)
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    End Try
                End Set
            End Property
        End Class

        Partial Public Class Upgrade
            ''' <summary>
            ''' Sends "upgrade" and waits for the "&gt;" prompt to switch the session into upgrade
            ''' mode. Unlike the Config accessors, it does not leave the mode itself, so callers
            ''' pair it with Leave.
            ''' </summary>
            Public Shared Sub Enter()
                Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                Try
                    SendCommand("upgrade", ">")
                Catch ex As Exception
                    Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Log.Add(ex.StackTrace + vbCrLf)
                Finally
                    Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                End Try
            End Sub

            ''' <summary>
            ''' Sends "exit" to return from the current mode. It is called from the Finally blocks
            ''' so the session is not left inside a submode after a failure.
            ''' </summary>
            Public Shared Sub Leave()
                Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                Try
                    SendCommand("exit", ">")
                Catch ex As Exception
                    Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Log.Add(ex.StackTrace + vbCrLf)
                Finally
                    Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                End Try
            End Sub

            ''' <summary>
            ''' Enters upgrade mode only if Mode() reports otherwise, sends "commit", and then
            ''' always leaves the mode in Finally, whether or not the commit succeeded.
            ''' </summary>
            Public Shared Sub Commit()
                Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                Try
                    If Not (Mode() = "upgrade") Then Enter()
                    SendCommand("commit", ">")
                Catch ex As Exception
                    Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Log.Add(ex.StackTrace + vbCrLf)
                Finally
                    Leave()
                    Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                End Try
            End Sub

            ''' <summary>
            ''' Runs the upgrade and blocks until the device at ipaddress answers pings again.
            ''' </summary>
            Public Shared Sub Start(ByVal ipaddress)
                ' Initialised so the variable holds a value even if the send fails before
                ' assignment.
                Dim rtstr As String = String.Empty
                Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                Try
                    ' When not already in upgrade mode, Enter sends "upgrade" once to reach the
                    ' mode, and the next line sends it again from inside the mode. So "upgrade"
                    ' can go out twice in a row.
                    If Not (Mode() = "upgrade") Then Enter()
                    ' Inside upgrade mode the command is answered with a question rather than the
                    ' usual prompt, so the wait is for "?" instead of ">".
                    rtstr = SendCommand("upgrade", "?")
                    ' The confirmation is sent without waiting for a reply, because no prompt is
                    ' expected once the upgrade begins.
                    SendCommandNoReply("y")
                    ' The start and finish log lines carry timestamps from Now, so the elapsed
                    ' upgrade time can be read from the log.
                    Log.Add("Start Upgrade " & Now & vbCrLf)
                    ' A fixed wait comes first, before any polling, so ping checks do not begin
                    ' while the upgrade is still running.
                    Util.WaitDot(420, 5)
                    ' Blocks until the device at ipaddress replies to ping, so Start returns only
                    ' once the device is reachable again or WaitForPingFrom gives up.
                    Util.WaitForPingFrom(ipaddress, 1, 1)
                    Log.Add("Finish Upgrade " & Now & vbCrLf)
                Catch ex As Exception
                    Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                    Log.Add(ex.StackTrace + vbCrLf)
                Finally
                    ' Unlike Commit, Start does not call Leave in Finally, so the session is not
                    ' sent "exit" after the upgrade.
                    Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                End Try
            End Sub
        End Class
    End Class
End Class
