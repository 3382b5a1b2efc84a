' Wraps one shared WeOnlyDo SSH client, set up for Telnet on port 23, behind shared Connect,
' IsConnected and Disconnect methods, plus a form whose buttons drive them. Connect pings the host
' first and skips the attempt if the ping fails or a session is already up. Disconnect likewise
' acts only when IsConnected reports the Connected state. Every method logs its entry with ">
' name" and its exit with "< name" in a Finally block. Exceptions are caught into the log and not
' raised, so callers learn of failure only through IsConnected.
Imports System.Diagnostics

Public Class Telnet

#Region "Locals"

    ''' <summary>
    ''' hostIP is taken as Object and handed straight to Util.Ping and to the client. When the ping
    ''' fails, only the entry and exit lines are logged and no error is raised, so a caller must
    ''' check IsConnected afterwards.
    ''' </summary>
    Public Shared Sub Connect(ByVal hostIP As Object)
        ' *********************************************************************************************
        ' *																															*
        ' *	Begin Procedure ::	Telnet_Connect						                                            *
        ' *	Arguments	    ::	                                                                 * 
        ' *																																													*
        ' *	Purpose     ::  Connect telnet session						                        *
        ' *  REFERENCES  :: http://www.codeproject.com/Articles/14401/WeOnlyDo-SSH    * 
        ' *	Calls To    ::   			                                             *
        ' *	Date        ::	   	11/01/2009			                                        *
        ' *																														*
        ' *********************************************************************************************
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        Try
            If Util.Ping(hostIP) = True Then

                'Set the license key
                wodTelnet.LicenseKey = "XXXX-XXXX-XXXX-XXXX"
                ' The client settings are rewritten on every call that passes the ping, even when
                ' a session already exists, before the connected check below.
                wodTelnet.Protocol = WeOnlyDo.Client.SSH.SupportedProtocols.Telnet
                wodTelnet.Port = "23"
                ' Blocking mode makes wodTelnet.Connect wait for the attempt to finish, which is
                ' why "connected" can be logged right after it; a failure comes out as an
                ' exception caught below.
                wodTelnet.Blocking = True

                Log.Add("Trying to connecting to " + hostIP + vbCrLf)
                ' IsConnected logs its own nested > and < lines here. Only the exact Connected
                ' state counts, so a session in any other state gets a new Connect.
                If IsConnected() = False Then
                    wodTelnet.Connect(hostIP)
                    Log.Add("connected" & vbCrLf)
                Else : Log.Add("Already connected" & vbCrLf)
                End If
            End If
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            ' The full exception text is logged here, while IsConnected and Disconnect log only
            ' the stack trace.
            Log.Add(ex.ToString & vbCrLf)
        Finally
            ' Finally runs on every path, including after the catch, so each > line is paired with
            ' a < line.
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        End Try
    End Sub

    Public Shared Function IsConnected() As Boolean
        ' *********************************************************************************************
        ' *																															*
        ' *	Begin Function ::	Telnet_IsConnected()						                                            *
        ' *	Arguments	    ::	                                                                 * 
        ' *																																													*
        ' *	Purpose     ::  determine if telnet session is connected						                        *
        ' *  REFERENCES  :: http://www.codeproject.com/Articles/14401/WeOnlyDo-SSH    * 
        ' *	Calls To    ::   			                                             *
        ' *	Date        ::	   	11/01/2009			                                        *
        ' *																														*
        ' *********************************************************************************************
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        Try
            ' Any state other than Connected yields False.
            If wodTelnet.State = WeOnlyDo.Client.SSH.States.Connected Then
                Log.Add("Telnet Connected" & vbCrLf)
                Return True
            Else : Log.Add("Telnet Not Connected" & vbCrLf)
                Return False
            End If
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
            ' An exception while reading the state is treated as not connected.
            Return False
        Finally
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        End Try
    End Function

    Public Shared Sub Disconnect()
        ' *********************************************************************************************
        ' *																															*
        ' *	Begin Function ::	Telnet_DisConnect						                                            *
        ' *	Arguments	    ::	                                                                 * 
        ' *																																													*
        ' *	Purpose     ::  Disconnect the telnet session						                        *
        ' *  REFERENCES  :: http://www.codeproject.com/Articles/14401/WeOnlyDo-SSH    * 
        ' *	Calls To    ::   			                                             *
        ' *	Date        ::	   	11/01/2009			                                        *
        ' *																														*
        ' *********************************************************************************************
        Dim blnCleanLogout As Boolean = True
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        Try
            ' The disconnect is attempted only when IsConnected reports the Connected state;
            ' otherwise only "Not Connected" is logged.
            If IsConnected() = True Then
                Log.Add("Disconnecting..")
                'The first parameters lets SSH know that all data
                'Must be sent before closing the connection, and all
                'data must be received from the server and put into the
                'buffer
                wodTelnet.Disconnect(blnCleanLogout)
                Log.Add(".disconnected" & vbCrLf)
            Else : Log.Add("Not Connected" & vbCrLf)
            End If
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other two buttons, this one calls HT503.HT503Telnet.Connect with a "&gt;"
    ''' argument rather than this class's Connect.
    ''' </summary>
    Private Sub TelnetConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The text boxes are passed unchecked. Connect's ping is the only test of the address; the
        ' password box logs in as the adapter screens do.
        HT503.HT503Telnet.Connect(TextBox1.Text, TextBox2.Text, ">")
    End Sub
    Private Sub TelnetIsConnected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The check box mirrors the shared client's state at the moment of the click and is not
        ' updated afterwards.
        If IsConnected() = True Then
            CheckBox1.Checked = True
        Else : CheckBox1.Checked = False
        End If
    End Sub
    Private Sub TelnetDisconnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Disconnect()
    End Sub

#End Region

#Region "Properties"
    ''' <summary>
    ''' One client instance is shared by every Telnet form and all the shared methods, so Connect,
    ''' IsConnected and Disconnect all act on the same session.
    ''' </summary>
    Public Shared WithEvents wodTelnet As New WeOnlyDo.Client.SSH
#End Region

    Private Sub Telnet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the log window when the form loads, so the lines the buttons write can be seen.
        Log.Show()
    End Sub
End Class
