' Reads and writes the upgrade URL on a device over the shared telnet session, and starts a
' firmware upgrade when the device reports a version different from the one requested. The URL
' accessors switch into upgrade mode through Enter when Mode is not "upgrade", send one command
' that waits for the ">" prompt, and call Leave in their Finally block. Every member brackets its
' work with "> name" and "< name" log lines, and logs the stack trace of any exception instead of
' rethrowing it.
Option Explicit On

Partial Public Class HT503
    Inherits System.Windows.Forms.Form

    Partial Public Class HT503Telnet
        Partial Public Class Upgrade
            Public Shared Property URL() As Object
                Get
                    ' The getter reads the URL by sending the set command with no value, then
                    ' takes the reply text that follows the attrib label, bounded by a carriage
                    ' return.
                    Dim command As String = "set URL "
                    Dim attrib As String = "URL: "
                    Log.Add("> " & Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
                    Try
                        If Mode() <> "upgrade" Then Enter()
                        Dim response As String = SendCommand(command, ">")
                        Return Util.InfoFromString(response, attrib, vbCr)
                    Catch ex As Exception
                        Log.Add("ERROR " & Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
                        Log.Add(ex.StackTrace & vbCrLf)
                        ' On failure the getter returns the Integer 0 rather than a string, so
                        ' callers may receive either type.
                        Return 0
                    Finally
                        Leave()
                        Log.Add("< " & Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
                    End Try
                End Get
                Set(ByVal value As Object)
                    Dim command As String = "set URL "
                    Log.Add("> " & Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
                    Try
                        If Not HT503Telnet.IsConnected() Then
                            Log.Add("Not Connected" & vbCrLf)
                            ' Exit Property inside Try still runs Finally, so Leave and the
                            ' closing log entry happen even when there is no connection.
                            Exit Property
                        End If
                        If Mode() <> "upgrade" Then Enter()
                        ' The value is appended straight after the trailing space of command, and
                        ' the reply is not checked.
                        Dim response As String = SendCommand(command + value, ">")
                    Catch ex As Exception
                        Log.Add("ERROR " & Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
                        Log.Add(ex.StackTrace & vbCrLf)
                    Finally
                        Leave()
                        Log.Add("< " & Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
                    End Try
                End Set
            End Property

            ''' <summary>
            ''' Starts the upgrade on the adapter of the open telnet session unless it already runs
            ''' newVersion, as UpgradeFirmware skips a current version.
            ''' </summary>
            Public Shared Sub Version(ByVal newVersion)
                Log.Add("> " & Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
                Try
                    ' newVersion is untyped, so this comparison is late-bound against whatever
                    ' Status.Version returns.
                    If Status.Version <> newVersion Then
                        ' The upgrade targets the host of the current telnet connection.
                        Start(Telnet.wodTelnet.Hostname)
                    Else
                        Log.Add("Firmware Upgrade Skipped - Version is Current: " & newVersion.ToString & vbCrLf)
                    End If
                Catch ex As Exception
                    Log.Add("ERROR " & Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
                    Log.Add(ex.StackTrace & vbCrLf)
                Finally
                    Log.Add("< " & Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
                End Try
            End Sub
        End Class
    End Class
End Class
