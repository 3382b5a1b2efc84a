' Drives a device through a command session using shared helpers: SendCommand sends a line and
' waits for a given prompt, SendCommandNoReply sends without waiting, and Util.InfoFromString cuts
' a tagged value out of the reply text. The Status methods each issue a fresh "status" command and
' pull one field from its output. The Config properties read and write numbered device parameters
' with "get", "set" and "unset" commands; each enters config mode when Mode() is not "config" and
' always sends "exit" afterwards. Reboot and Reset send their commands and then block in
' Util.WaitForPingFrom on the unit's address. Every member logs "> name" on entry, "< name" on
' exit and the stack trace on error, and none rethrows an exception.
Partial Public Class HT503
    Inherits System.Windows.Forms.Form

    Partial Public Class HT503Telnet

        ''' <summary>
        ''' Replaces each run of characters in the ranges 0x00–0x1F and 0x7F–0xFF with one space.
        ''' Because the pattern ends in "+", a run of several such bytes becomes a single space, not
        ''' one space per byte. The parameter has no type, so it arrives as Object and is handed to
        ''' Regex.Replace as is. On an exception the error is logged and 0 is returned in place of
        ''' text.
        ''' </summary>
        Public Shared Function StripANSI(ByVal instring)
            Dim cleanString As String = String.Empty
            Dim removeANSI As System.Text.RegularExpressions.Regex = New System.Text.RegularExpressions.Regex("[\x00-\x1F\x7F-\xFF]+", System.Text.RegularExpressions.RegexOptions.Compiled)
            Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() + ControlChars.CrLf)
            Try
                ' Worked example: "ab" followed by CR, LF and "cd" is one run of two control bytes
                ' between the letters, so the result is "ab cd".
                cleanString = removeANSI.Replace(instring, " ")
                Return cleanString

            Catch ex As Exception
                Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                Log.Add(ex.StackTrace + ControlChars.CrLf)
                Return 0
            Finally
                ' The Finally block runs after either Return, so the exit marker is logged on
                ' success and on failure alike; the same pattern holds in every member below.
                Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString() + ControlChars.CrLf)
            End Try
        End Function

#Region "SystemCalls"


        ''' <summary>
        ''' Sends "reboot" and then blocks in Util.WaitForPingFrom on the given address. Any
        ''' exception, whether from sending or from waiting, is logged and swallowed, so the caller
        ''' gets no signal that the reboot failed.
        ''' </summary>
        Public Shared Sub Reboot(ByVal ipaddress)
            Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
            Try
                ' Sent without waiting for a prompt, so control goes straight on to the ping wait.
                SendCommandNoReply("reboot")
                'Status will reset. Listen for ping response.
                Util.WaitForPingFrom(ipaddress, 5, 20)

            Catch ex As Exception
                Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                Log.Add(ex.StackTrace + ControlChars.CrLf)
            Finally
                Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
            End Try
        End Sub

        ''' <summary>
        ''' Runs a two-step exchange: "reset" is sent and the method waits for a "?" prompt, then
        ''' answers "y" and waits for ping replies in the same way as Reboot.
        ''' </summary>
        Public Shared Sub Reset(ByVal ipAddress)
            Dim response As String = String.Empty
            Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)

            Try
                ' Waiting for "?" ensures the confirmation question has arrived before the answer
                ' is sent. The reply text is stored but never inspected, so the "y" goes out
                ' whatever the question said.
                response = SendCommand("reset", "?")
                ' The answer is sent without waiting for a prompt; the ping wait that follows is
                ' what holds the caller until the unit answers again.
                SendCommandNoReply("y")
                Util.WaitForPingFrom(ipAddress, 5, 20)
            Catch ex As Exception
                Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                Log.Add(ex.StackTrace + ControlChars.CrLf)
            Finally
                Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
            End Try
        End Sub

#End Region

#Region "Status"
        ''' <summary>
        ''' Each member queries the device anew through GetStatus and nothing is cached, so calling
        ''' Version, Mac, FXS and FXO in turn sends "status" four times.
        ''' </summary>
        Public Class Status
            ''' <summary>
            ''' Returns the raw, unparsed reply to "status", gathered by SendCommand with "&gt;" as
            ''' the prompt to wait for. The other members search this text by tag.
            ''' </summary>
            Public Shared Function GetStatus() As String
                Dim rawStatus As String = String.Empty
                Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)

                Try
                    rawStatus = SendCommand("status", ">")
                    Return rawStatus

                Catch ex As Exception
                    Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    Log.Add(ex.StackTrace + ControlChars.CrLf)
                    ' On failure the logged error is followed by 0 in place of the status text, so
                    ' callers search "0" instead of real output.
                    Return 0
                Finally
                    Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                End Try
            End Function
            ''' <summary>
            ''' Reads the version from the status text. It looks first for the value after "Main --
            ''' " and uses the value after "Program -- " only if the first lookup comes back as "0".
            ''' Both lookups end at a carriage return.
            ''' </summary>
            Public Shared Function Version() As String
                Dim tagMain As String = "Main -- "
                Dim tagProgram As String = "Program -- "
                Dim rawStatus As String = String.Empty
                Dim thisVersion As String = String.Empty

                Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                Try
                    rawStatus = GetStatus()

                    thisVersion = Util.InfoFromString(rawStatus, tagMain, ControlChars.Cr)

                    ' Example: if the "Main -- " lookup yields "0", a second lookup with "Program
                    ' -- " is made on the same rawStatus, with no new status request, and its
                    ' result is returned and logged whatever it is.
                    If thisVersion = "0" Then
                        thisVersion = Util.InfoFromString(rawStatus, tagProgram, ControlChars.Cr)
                    End If

                    Log.Add("Version: " + thisVersion + ControlChars.CrLf)
                    Return thisVersion

                Catch ex As Exception
                    Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    Log.Add(ex.StackTrace + ControlChars.CrLf)
                    Return 0
                Finally
                    Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                End Try
            End Function

            ''' <summary>
            ''' Extracts the text after "MAC Address: " up to the next carriage return from a fresh
            ''' status reply. It logs the value before returning it.
            ''' </summary>
            Public Shared Function Mac() As String
                Dim tag As String = "MAC Address: "
                Dim rawStatus As String = String.Empty
                Dim tagInfo As String = String.Empty

                Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                Try
                    rawStatus = GetStatus()
                    tagInfo = Util.InfoFromString(rawStatus, tag, ControlChars.Cr)
                    Log.Add("MAC: " + tagInfo + ControlChars.CrLf)
                    Return tagInfo

                Catch ex As Exception
                    Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    Log.Add(ex.StackTrace + ControlChars.CrLf)
                    Return 0
                Finally
                    Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                End Try
            End Function
            ''' <summary>
            ''' Extracts the value after "Port 1: " from a fresh status reply. The end argument is
            ''' "N" rather than a carriage return as in Mac and Version. Unlike Mac and Version, the
            ''' value is not written to the log.
            ''' </summary>
            Public Shared Function FXS() As String
                Dim tag As String = "Port 1: "
                Dim rawStatus As String = String.Empty
                Dim tagInfo As String = String.Empty

                Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                Try
                    rawStatus = GetStatus()
                    tagInfo = Util.InfoFromString(rawStatus, tag, "N")
                    Return tagInfo

                Catch ex As Exception
                    Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    Log.Add(ex.StackTrace + ControlChars.CrLf)
                    Return 0
                Finally
                    Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                End Try
            End Function

            ''' <summary>
            ''' Same as FXS, but reads the value after "Port 2: ", again with "N" as the end
            ''' argument.
            ''' </summary>
            Public Shared Function FXO() As String
                Dim tag As String = "Port 2: "
                Dim rawStatus As String = String.Empty
                Dim tagInfo As String = String.Empty

                Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                Try
                    rawStatus = GetStatus()
                    tagInfo = Util.InfoFromString(rawStatus, tag, "N")
                    Return tagInfo

                Catch ex As Exception
                    Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    Log.Add(ex.StackTrace + ControlChars.CrLf)
                    Return 0
                Finally
                    Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                End Try
            End Function

        End Class
#End Region

#Region "Configuration"
        Partial Public Class Config

            ''' <summary>
            ''' Sends "config" and waits for "&gt;". The reply is discarded, so a refused mode
            ''' change is not detected here.
            ''' </summary>
            Public Shared Sub Enter()
                Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                Try
                    SendCommand("config", ">")

                Catch ex As Exception
                    Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    Log.Add(ex.StackTrace + ControlChars.CrLf)
                Finally
                    Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                End Try

            End Sub
            ''' <summary>
            ''' Sends "exit" and waits for "&gt;". The properties below call this from their Finally
            ''' blocks, so it runs after every read and write, even one that failed.
            ''' </summary>
            Public Shared Sub Leave()
                Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                Try
                    SendCommand("exit", ">")

                Catch ex As Exception
                    Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    Log.Add(ex.StackTrace + ControlChars.CrLf)
                Finally
                    Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                End Try

            End Sub
            ''' <summary>
            ''' Sends "commit", entering config mode first if needed. It always ends by calling
            ''' Leave.
            ''' </summary>
            Public Shared Sub Commit()
                Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                Try
                    ' Mode() is compared with "config" so that Enter is skipped when the session
                    ' is already in config mode.
                    If Mode() <> "config" Then
                        Enter()
                    End If
                    SendCommand("commit", ">")

                Catch ex As Exception
                    Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    Log.Add(ex.StackTrace + ControlChars.CrLf)
                Finally
                    ' Leave sits in Finally, so "exit" is sent even after a failed commit. Because
                    ' every property does the same, two property accesses in a row each pay a full
                    ' enter and exit round trip.
                    Leave()
                    Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                End Try

            End Sub

            ''' <summary>
            ''' Reads and writes device parameter 237. The getter returns the text after "237 = " up
            ''' to a carriage return. The setter sends "unset 237" for an empty value and "set 237 "
            ''' followed by the value otherwise.
            ''' </summary>
            Public Shared Property ConfigurationServerPath
                Get
                    Dim get237 As String = "get 237"
                    Dim tag237 As String = "237 = "
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    Try
                        If Mode() <> "config" Then
                            Enter()
                        End If
                        Dim response As String = SendCommand(get237, ">")
                        ' Example: a reply containing "237 = abc" followed by a carriage return
                        ' yields "abc". On an exception the getter returns 0 instead.
                        Return Util.InfoFromString(response, tag237, ControlChars.Cr)

                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                        Log.Add(ex.StackTrace + ControlChars.CrLf)
                        Return 0
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    End Try
                End Get

                Set(ByVal value)
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)

                    Try
                        If Mode() <> "config" Then
                            Enter()
                        End If
                        Dim strCommand As String
                        ' The comparison with "" is the only check on value. Any non-empty value
                        ' is sent as is, with no quoting or validation.
                        If value <> "" Then
                            strCommand = "set 237 "
                        Else
                            strCommand = "unset 237"
                        End If
                        ' Concatenation covers both branches. An empty value leaves "unset 237"
                        ' unchanged, while "abc" gives "set 237 abc". The response is stored but
                        ' not examined.
                        Dim response As String = SendCommand(strCommand + value, ">")
                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                        Log.Add(ex.StackTrace + ControlChars.CrLf)
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    End Try

                End Set

            End Property

            ''' <summary>
            ''' Same pattern as ConfigurationServerPath for parameter 192: "get 192" is parsed by
            ''' the "192 = " tag, and writes use "set 192 " plus the value or "unset 192" when the
            ''' value is empty.
            ''' </summary>
            Public Shared Property FirmwareServerPath
                Get
                    Dim get192 As String = "get 192"
                    Dim tag192 As String = "192 = "
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    Try
                        If Mode() <> "config" Then
                            Enter()
                        End If

                        Dim response As String = SendCommand(get192, ">")
                        Return Util.InfoFromString(response, tag192, ControlChars.Cr)

                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                        Log.Add(ex.StackTrace + ControlChars.CrLf)
                        Return 0
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    End Try
                End Get

                Set(ByVal value)
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)

                    Try
                        If Mode() <> "config" Then
                            Enter()
                        End If
                        Dim strCommand As String
                        If value <> "" Then
                            strCommand = "set 192 "
                        Else
                            strCommand = "unset 192"
                        End If
                        Dim response As String = SendCommand(strCommand + value, ">")

                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                        Log.Add(ex.StackTrace + ControlChars.CrLf)
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    End Try
                End Set

            End Property


            ''' <summary>
            ''' Maps parameter 238 to a Boolean. The getter reads it through "get 238" and the "238
            ''' = " tag, and the setter writes 0 for True and 2 for False.
            ''' </summary>
            Public Shared Property CheckFirmwareOnBoot
                Get
                    Dim get238 As String = "get 238"
                    Dim tag238 As String = "238 = "
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    Try
                        If Mode() <> "config" Then
                            Enter()
                        End If

                        Dim response As String
                        response = Util.InfoFromString(SendCommand(get238, ">"), tag238, ControlChars.Cr)

                        ' Only the exact text "0" gives True. Any other reply, including "2" or a
                        ' failed lookup, gives False. An exception returns 0 instead.
                        If response = "0" Then
                            Return True
                        End If
                        Return False

                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                        Log.Add(ex.StackTrace + ControlChars.CrLf)
                        Return 0
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    End Try
                End Get

                Set(ByVal value)
                    Dim set238 As String = "set 238 "
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    Try
                        If Mode() <> "config" Then
                            Enter()
                        End If
                        Dim doCheck As String
                        ' doCheck is a String, so the integer 0 or 2 is stored as "0" or "2". A
                        ' True value therefore produces the command "set 238 0".
                        If value = True Then
                            doCheck = 0
                        Else
                            doCheck = 2
                        End If
                        Dim response As String = SendCommand(set238 + doCheck, ">")

                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                        Log.Add(ex.StackTrace + ControlChars.CrLf)
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    End Try
                End Set

            End Property


            ''' <summary>
            ''' Builds a dotted address from four separate parameters, 9, 10, 11 and 12, one get
            ''' command each. Writes split the address and set the same four parameters in the same
            ''' order.
            ''' </summary>
            Public Shared Property IPAddress
                Get
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    Try
                        If Mode() <> "config" Then
                            Enter()
                        End If
                        Dim strCommand As String = "get 9"
                        Dim tag As String = "9 = "
                        Dim strValue As String = Util.InfoFromString(SendCommand(strCommand, ">"), tag, ControlChars.Cr)
                        strCommand = "get 10"
                        tag = "10 = "
                        ' Each lookup is appended after a ".". Example: replies giving A, B, C and
                        ' D for parameters 9 to 12 produce "A.B.C.D". An empty lookup still adds
                        ' its dot, so the result always has three dots unless an exception returns
                        ' 0.
                        strValue = strValue + "." + Util.InfoFromString(SendCommand(strCommand, ">"), tag, ControlChars.Cr)
                        strCommand = "get 11"
                        tag = "11 = "
                        strValue = strValue + "." + Util.InfoFromString(SendCommand(strCommand, ">"), tag, ControlChars.Cr)
                        strCommand = "get 12"
                        tag = "12 = "
                        strValue = strValue + "." + Util.InfoFromString(SendCommand(strCommand, ">"), tag, ControlChars.Cr)
                        Return strValue

                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                        Log.Add(ex.StackTrace + ControlChars.CrLf)
                        Return 0
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    End Try
                End Get

                Set(ByVal value)
                    Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    Try
                        If Mode() <> "config" Then
                            Enter()
                        End If
                        ' Invalid input is logged and the setter returns before sending any set
                        ' command. The Finally block still runs, so Leave is called even though
                        ' nothing was written.
                        If Network.IPAddressStringIsValid(value) Then
                            Dim aValue() As String
                            Dim response As String
                            ' After validation the four parts map by index: part 0 goes to
                            ' parameter 9, part 1 to 10, part 2 to 11 and part 3 to 12. If a later
                            ' command throws, the parameters already set stay changed.
                            aValue = Split(value, ".")
                            response = SendCommand("set 9 " + aValue(0), ">")
                            response = SendCommand("set 10 " + aValue(1), ">")
                            response = SendCommand("set 11 " + aValue(2), ">")
                            response = SendCommand("set 12 " + aValue(3), ">")
                        Else
                            Log.Add("Bad IPAddress" + ControlChars.CrLf)
                            Return
                        End If

                    Catch ex As Exception
                        Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                        Log.Add(ex.StackTrace + ControlChars.CrLf)
                    Finally
                        Leave()
                        Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod.Name.ToString + ControlChars.CrLf)
                    End Try
                End Set
            End Property

        End Class

#End Region
    End Class
End Class
