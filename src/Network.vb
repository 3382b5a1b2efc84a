' A Windows Forms window that changes and inspects the host's network setup by running netsh, arp
' and ipconfig as hidden child processes, reading addresses through DNS, and pinging address
' ranges. Button handlers gather text-box input and call the helpers below, and nearly every step
' writes start and end markers and tool output through Log.Add. A range ping goes from
' PingRange_Click into NetworkPing, which builds the address list and hands it to the shared
' PingList. NetworkPing then pumps messages until PingRequestCompleted has recorded every reply in
' the shared NetworkPingResponse list. Responding addresses are then resolved to MAC addresses
' through the SendARP import.
Imports System.Runtime.InteropServices
Imports System.Net.NetworkInformation
Imports System.Security.Principal
Imports System.Collections.Specialized

Public Class Network
    ''' <summary>
    ''' Shared, so all Network instances drive one batch state; NetworkPing resets its Done flag
    ''' before each batch and polls it until the last completion sets it.
    ''' </summary>
    Private Shared Ping As PingList = New PingList
    ''' <summary>
    ''' Shared result list of "address true" or "address false" entries, appended by
    ''' PingRequestCompleted and cleared at the start of each NetworkPing; NetworkPing returns this
    ''' same list, so a caller's reference is emptied by the next ping run.
    ''' </summary>
    Private Shared NetworkPingResponse As List(Of String) = New List(Of String)

    ''' <summary>
    ''' Platform call into the IP Helper library: DestIP holds the IPv4 bytes in network order
    ''' packed into a UInteger, pMacAddr receives the hardware address, and PhyAddrLen goes in as
    ''' the buffer size and comes back as the number of bytes written.
    ''' </summary>
    Public Declare Function SendARP Lib "iphlpapi.dll" (ByVal DestIP As UInteger, ByVal SrcIP As UInteger, _
            ByVal pMacAddr As Byte(), ByRef PhyAddrLen As Integer) As Integer

    ''' <summary>
    ''' Shows the log window as soon as this form loads, so the output of later buttons is visible.
    ''' </summary>
    Private Sub Network_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Log.Show()
    End Sub

    ''' <summary>
    ''' The first row (address and mask) is required and goes through SetStaticIP, which replaces
    ''' the adapter's settings; rows 2 to 5 are optional and each is added alongside it through
    ''' AddStaticIP. A row is used only when both its boxes hold text and both parse; a bad optional
    ''' row shows a message and the next row is still tried.
    ''' </summary>
    Private Sub SetNetworkAddresses_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Log.Add("Set Network Addresses ...  " + vbCrLf)
        Try
            'sets all the IP Addresses listed in the form
            If ((TextBoxIP1.Text <> String.Empty) And (TextBoxMask1.Text <> String.Empty)) Then
                Dim tempAddress1 As Net.IPAddress = Nothing
                Dim tempAddress2 As Net.IPAddress = Nothing
                If ((Net.IPAddress.TryParse(TextBoxIP1.Text, tempAddress1)) And (Net.IPAddress.TryParse(TextBoxMask1.Text, tempAddress2))) Then
                    ' SetStaticIP also checks gateway and DNS and returns after logging when
                    ' either is blank or unparsable, yet this handler still goes on to add rows 2
                    ' to 5.
                    SetStaticIP(TextBoxIP1.Text, TextBoxMask1.Text, TextBoxGate.Text, TextBoxDNS.Text)
                Else
                    MsgBox("Bad IP Address or Mask" + vbCrLf + TextBoxIP1.Text + vbCrLf + TextBoxMask1.Text)
                    ' Throwing jumps to the Catch below, so rows 2 to 5 are skipped and a second
                    ' message box shows the exception; the closing log line after End Try is still
                    ' written.
                    Throw New ApplicationException("Exception Occured")
                End If
            Else
                MsgBox("The first IP Address and Mask must be included and correct" + vbCrLf)
                Throw New ApplicationException("Exception Occured")
            End If
            If ((TextBoxIP2.Text <> String.Empty) And (TextBoxMask2.Text <> String.Empty)) Then
                Dim tempAddress1 As Net.IPAddress = Nothing
                Dim tempAddress2 As Net.IPAddress = Nothing
                If ((Net.IPAddress.TryParse(TextBoxIP2.Text, tempAddress1)) And (Net.IPAddress.TryParse(TextBoxMask2.Text, tempAddress2))) Then
                    AddStaticIP(TextBoxIP2.Text, TextBoxMask2.Text)
                Else
                    MsgBox("Bad IP Address" + vbCrLf + TextBoxIP2.Text + TextBoxMask2.Text)
                End If
            End If
            If ((TextBoxIP3.Text <> String.Empty) And (TextBoxMask3.Text <> String.Empty)) Then
                Dim tempAddress1 As Net.IPAddress = Nothing
                Dim tempAddress2 As Net.IPAddress = Nothing
                If ((Net.IPAddress.TryParse(TextBoxIP3.Text, tempAddress1)) And (Net.IPAddress.TryParse(TextBoxMask3.Text, tempAddress2))) Then
                    AddStaticIP(TextBoxIP3.Text, TextBoxMask3.Text)
                Else
                    MsgBox("Bad IP Address" + vbCrLf + TextBoxIP3.Text + TextBoxMask3.Text)
                End If
            End If
            If ((TextBoxIP4.Text <> String.Empty) And (TextBoxMask4.Text <> String.Empty)) Then
                Dim tempAddress1 As Net.IPAddress = Nothing
                Dim tempAddress2 As Net.IPAddress = Nothing
                If ((Net.IPAddress.TryParse(TextBoxIP4.Text, tempAddress1)) And (Net.IPAddress.TryParse(TextBoxMask4.Text, tempAddress2))) Then
                    AddStaticIP(TextBoxIP4.Text, TextBoxMask4.Text)
                Else
                    MsgBox("Bad IP Address" + vbCrLf + TextBoxIP4.Text + TextBoxMask4.Text)
                End If
            End If
            If ((TextBoxIP5.Text <> String.Empty) And (TextBoxMask5.Text <> String.Empty)) Then
                Dim tempAddress1 As Net.IPAddress = Nothing
                Dim tempAddress2 As Net.IPAddress = Nothing
                If ((Net.IPAddress.TryParse(TextBoxIP5.Text, tempAddress1)) And (Net.IPAddress.TryParse(TextBoxMask5.Text, tempAddress2))) Then
                    AddStaticIP(TextBoxIP5.Text, TextBoxMask5.Text)
                Else
                    MsgBox("Bad IP Address" + vbCrLf + TextBoxIP5.Text + TextBoxMask5.Text)
                End If
            End If
        Catch ex As Exception
            MsgBox("SetIPs - " + ex.ToString)
        End Try
        Log.Add("Set IPs ... done" + vbCrLf)
    End Sub

    Private Sub PingRange_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim ParsedTempString() As String
        Dim TempString As String = Nothing
        Dim ResponseCount As Integer = 0
        Log.Add("Ping IPs ... " + vbCrLf)
        Dim Response As List(Of String) = NetworkPing(TextBoxStart1.Text, TextBoxStart2.Text, _
                                        TextBoxStart3.Text, TextBoxStart4.Text, _
                                        TextBoxStop1.Text, TextBoxStop2.Text, TextBoxStop3.Text, TextBoxStop4.Text)

        ' This counts completions recorded, which matches the number requested once the batch is
        ' done.
        Log.Add(Response.Count.ToString + " sent" + vbCrLf)
        Response.Sort()
        For Each TempString In Response
            ' Entries end in " true" only for a Success reply, so this counts responders.
            If TempString.Contains("true") Then ResponseCount += 1
        Next
        Log.Add(ResponseCount.ToString + " responses" + vbCrLf)

        For Each TempString In Response
            If TempString.Contains("true") Then

                ' Entries have the form "address true", so the part before the space is the
                ' address.
                ParsedTempString = TempString.Split(" "c)
                Log.Add(ParsedTempString(0) + vbTab)
                ' GetMAC issues an ARP request for each responder, one after another.
                Log.Add(GetMAC(ParsedTempString(0)) + vbCrLf)


            End If
        Next

        Log.Add("Ping IPs ... done" + vbCrLf)
    End Sub

    Private Sub SetDHCP_Click(sender As Object, e As EventArgs) Handles Button3.Click
        SetDHCP()
    End Sub

    Private Sub ClearAllAddresses_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ClearAllAddresses()
    End Sub

    Private Sub ListIPs_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ListIPs()
    End Sub

    Private Sub WaitForValidIP_Click(sender As Object, e As EventArgs) Handles Button6.Click
        WaitForValidIP()
    End Sub

    Private Sub Info_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' IPConfig.All returns the full ipconfig /all text, or the string "0" when ipconfig cannot
        ' be run.
        Log.Add(IPConfig.All())
    End Sub
    Private Sub ClearARP_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ARP.Clear()
    End Sub

    Private Sub ShowARP_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ARP.Show()
    End Sub

    REM   ---------------------------------------------------------------
    REM   --------------------------- PUBLIC ----------------------------
    REM   ---------------------------------------------------------------

    REM   ---------------------------------------------------------------
    REM   ---------------------------------------------------------------
    REM   ----------------------------- Network -------------------------
    REM   ---------------------------------------------------------------
    REM   ---------------------------------------------------------------

    Function WindowsFirewallEnabled() As Boolean
        ' Reads the current firewall profile through the late-bound COM object registered as
        ' HNetCfg.FwMgr. When that ProgID is not registered, GetTypeFromProgID returns Nothing and
        ' CreateInstance throws, so False means either disabled or unreadable. The Finally exit
        ' marker is logged on both paths.
        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)

        Dim fwMgrType As Type = Nothing
        Dim mgr As NetFwTypeLib.INetFwMgr = Nothing
        Dim fwEnabled As Boolean = False

        Try
            fwMgrType = Type.GetTypeFromProgID("HNetCfg.FwMgr", False)
            mgr = Activator.CreateInstance(fwMgrType)
            fwEnabled = mgr.LocalPolicy.CurrentProfile.FirewallEnabled
            If fwEnabled Then
                Log.Add("Windows Firewall Enabled" + vbCrLf)
            Else
                Log.Add("Windows Firewall Not Enabled" + vbCrLf)
            End If
            Return fwEnabled
        Catch ex As Exception
            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
            Log.Add(ex.StackTrace + vbCrLf)
            Return False
        Finally
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
        End Try

    End Function

    Function Available() As Boolean
        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)

        Try
            ' Reports whether the framework sees any network connection as available; it does not
            ' test whether any host can be reached.
            If NetworkInterface.GetIsNetworkAvailable Then
                Log.Add("Network Available" + vbCrLf)
                Return True
            Else
                Log.Add("Network Not Available" + vbCrLf)
                Return False
            End If

        Catch ex As Exception
            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
            Log.Add(ex.StackTrace + vbCrLf)
            Return False
        Finally
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
        End Try

    End Function

    ''' <summary>
    ''' Returns the first address DNS gives for the local host name; the order, and whether that
    ''' first entry is IPv4 or IPv6, come from the resolver. On any exception the Return 0 yields
    ''' the string "0".
    ''' </summary>
    Function MyIP() As String
        Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)

        Try
            Dim strHostName As String
            Dim tempIP As String

            strHostName = System.Net.Dns.GetHostName()
            ' AddressList(0) throws when the list is empty, which lands in the Catch.
            tempIP = System.Net.Dns.GetHostEntry(strHostName).AddressList(0).ToString()
            Log.Add(tempIP)
            Return tempIP

        Catch ex As Exception
            Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
            Log.Add(ex.StackTrace + vbCrLf)
            Return 0

        Finally
            Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
        End Try

    End Function

    Public Shared Function GetMAC(ByVal Address As String) As String
        Dim DestIP As UInt32
        Dim PhyAddrLen As Integer
        Dim AddrBytes As Byte()
        ' ReDim with upper bound 6 makes a 7-byte buffer, so PhyAddrLen starts at 7 and SendARP
        ' narrows it to the bytes it writes, 6 for Ethernet.
        ReDim AddrBytes(6)

        PhyAddrLen = AddrBytes.Length
        ' Parse throws a FormatException on text that is not an address.
        DestIP = BitConverter.ToUInt32(Net.IPAddress.Parse(Address).GetAddressBytes, 0)
        SendARP(DestIP, 0, AddrBytes, PhyAddrLen)
        ' The string covers only the PhyAddrLen bytes SendARP reports, not the whole buffer.
        Dim macAddress As String = BitConverter.ToString(AddrBytes, 0, PhyAddrLen)
        Return macAddress
    End Function


    REM   ---------------------------------------------------------------
    REM   --------------------------- PRIVATE ---------------------------
    REM   ---------------------------------------------------------------

    Private Sub ClearAllAddresses()
        ' Empties only the form fields; the adapter keeps whatever addresses were applied.
        TextBoxIP1.Clear()
        TextBoxIP2.Clear()
        TextBoxIP3.Clear()
        TextBoxIP4.Clear()
        TextBoxIP5.Clear()
        TextBoxMask1.Clear()
        TextBoxMask2.Clear()
        TextBoxMask3.Clear()
        TextBoxMask4.Clear()
        TextBoxMask5.Clear()
        TextBoxGate.Clear()
        TextBoxDNS.Clear()
    End Sub

    ''' <summary>
    ''' An empty string fails TryParse, so a blank gateway or DNS box makes SetStaticIP refuse the
    ''' whole change.
    ''' </summary>
    Function IPAddressStringIsValid(ByVal addrString As String) As Boolean
        'Using a BUILT-IN method ::TryParse
        'to test for valid IP address..
        Dim ipAddress As Net.IPAddress = Nothing
        Return Net.IPAddress.TryParse(addrString, ipAddress)
    End Function

    ''' <summary>
    ''' Parameters are untyped and joined into netsh command lines with +, so all four are validated
    ''' first. Two netsh runs against the adapter named "Local Area Connection" set address, mask
    ''' and gateway, then the DNS server; each run's output is logged.
    ''' </summary>
    Private Sub SetStaticIP(ByVal ip, ByVal mask, ByVal gateway, ByVal dns)
        Dim P As Process = New Process()
        Log.Add(">Set Static IP" + vbCrLf)

        If Not (IPAddressStringIsValid(ip) And IPAddressStringIsValid(mask) And IPAddressStringIsValid(gateway) And IPAddressStringIsValid(dns)) Then
            Log.Add("Bad IP Address, Mask, Gate or DNS" + vbCrLf)
            Log.Add("<Set Static IP" + vbCrLf)
            Exit Sub
        End If

        P.StartInfo.UseShellExecute = False
        P.StartInfo.CreateNoWindow = True
        P.StartInfo.RedirectStandardInput = True
        P.StartInfo.RedirectStandardOutput = True
        P.StartInfo.RedirectStandardError = True

        P.StartInfo.FileName = "netsh"
        P.StartInfo.Arguments = "interface ip set address " + Chr(34) + "Local Area Connection" + Chr(34) + " static " + ip + " " + mask + " " + gateway + " 1"
        P.Start()
        ' Output is read only after netsh has exited.
        P.WaitForExit()
        Log.Add(P.StandardOutput.ReadToEnd().Trim() + vbCrLf)

        ' Starting the same Process object again with new arguments launches a second netsh run.
        P.StartInfo.FileName = "netsh"
        P.StartInfo.Arguments = "interface ip set dns " + Chr(34) + "Local Area Connection" + Chr(34) + " static " + dns
        P.Start()
        P.WaitForExit()
        Log.Add(P.StandardOutput.ReadToEnd().Trim() + vbCrLf)

        P.Close()
        Log.Add("<Set Static IP" + vbCrLf)
    End Sub

    ''' <summary>
    ''' Adds one more address to "Local Area Connection" without removing existing ones; it does no
    ''' validation of its own and relies on SetNetworkAddresses_Click having parsed both values.
    ''' </summary>
    Private Sub AddStaticIP(ByVal ip, ByVal mask)
        Dim P As Process = New Process()
        Log.Add(">Add Static IP" + vbCrLf)

        P.StartInfo.UseShellExecute = False
        P.StartInfo.CreateNoWindow = True
        P.StartInfo.RedirectStandardInput = True
        P.StartInfo.RedirectStandardOutput = True
        P.StartInfo.RedirectStandardError = True

        P.StartInfo.FileName = "netsh"
        P.StartInfo.Arguments = "interface ip add address " + Chr(34) + "Local Area Connection" + Chr(34) + " " + ip + " " + mask
        P.Start()
        P.WaitForExit()
        Log.Add(P.StandardOutput.ReadToEnd().Trim() + vbCrLf)

        P.Close()
        Log.Add("<Add Static IP" + vbCrLf)
    End Sub

#Region "ListIPs"
    ''' <summary>
    ''' Resolves the local host name through DNS, logs each address with its index, and returns them
    ''' as strings in an array of at least 11 slots.
    ''' </summary>
    Function ListIPs() As String()
        Dim AddrIndex As Integer
        Dim IPAddressArray() As Net.IPAddress
        ' Holds at least 11 addresses (indices 0 to 10); slots after the last address stay Nothing.
        Dim TempAddressArray(10) As String

        '************************************************************************
        Log.Add(">ListIPs" + vbCrLf)
        '************************************************************************
        Dim strHostName As String
        Dim RevAddr As Net.IPHostEntry

        strHostName = System.Net.Dns.GetHostName()
        RevAddr = Net.Dns.GetHostEntry(strHostName) 'get all info about the machine
        IPAddressArray = RevAddr.AddressList
        ' Grows the array only when the host has more than 11 addresses: with 14, upper bound 13
        ' beats 10 and gives 14 slots; Preserve keeps the Nothing entries already there.
        ReDim Preserve TempAddressArray(Math.Max(10, IPAddressArray.GetUpperBound(0)))
        For AddrIndex = 0 To IPAddressArray.GetUpperBound(0)
            Log.Add("IP Address " + AddrIndex.ToString + " : " + IPAddressArray(AddrIndex).ToString + vbCrLf)
            TempAddressArray(AddrIndex) = IPAddressArray(AddrIndex).ToString
        Next

        Log.Add("<ListIPs" + vbCrLf)
        Return TempAddressArray
    End Function

    ''' <summary>
    ''' Logs the physical address of every interface as bare hex digits; no line break is added, so
    ''' consecutive entries run together in the log.
    ''' </summary>
    Private Sub ShowIPs()
    	dim interfaces() as System.Net.NetworkInformation.NetworkInterface = System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()

		For each item as System.Net.NetworkInformation.NetworkInterface in interfaces
            Log.Add( item.GetPhysicalAddress().ToString())
		Next

    End Sub

#End Region

#Region "DHCP"

    ''' <summary>
    ''' Returns "Local Area Connection" to DHCP for both address and DNS through two netsh runs;
    ''' unlike SetStaticIP, the netsh output is not logged.
    ''' </summary>
    Private Sub SetDHCP()
        Dim P As Process = New Process()

        '************************************************************************
        Log.Add(">Enable DHCP" + vbCrLf)
        '************************************************************************

        P.StartInfo.UseShellExecute = False
        P.StartInfo.CreateNoWindow = True
        P.StartInfo.RedirectStandardInput = True
        P.StartInfo.RedirectStandardOutput = True
        P.StartInfo.RedirectStandardError = True

        P.StartInfo.FileName = "netsh"
        P.StartInfo.Arguments = "interface ip set address " + Chr(34) + "Local Area Connection" + Chr(34) + " dhcp"
        P.Start()
        P.WaitForExit()

        P.StartInfo.FileName = "netsh"
        P.StartInfo.Arguments = "interface ip set dns " + Chr(34) + "Local Area Connection" + Chr(34) + " dhcp"
        P.Start()
        P.WaitForExit()

        P.Close()
        '************************************************************************
        Log.Add("<Enable DHCP" + vbCrLf)
        '************************************************************************
    End Sub
    Public Sub WaitForValidIP()
        Dim ValidIP As Boolean = False
        While (ValidIP = False)
            For Each DotAddr In ListIPs()
                ' VB compares a string to Nothing as if it were an empty string, so the Nothing
                ' slots from ListIPs and empty strings are both skipped; an address starting with
                ' 169. counts as valid here.
                If ((DotAddr <> "0.0.0.0") And _
                    (DotAddr <> "127.0.0.1") And _
                    (DotAddr <> Nothing)) Then
                    ValidIP = True
                End If
            Next
            Util.Wait(0.1)
        End While
    End Sub
    Function IsValidIP() As Boolean

        For Each Dotaddr In ListIPs()
            If Dotaddr <> Nothing Then
                If Dotaddr.StartsWith("169.") Then
                    Return True
                End If
            End If
        Next
        Return False

    End Function

#End Region

    ''' <summary>
    ''' Shared helpers that run the system ARP tools; both log start and end markers around the
    ''' tool's output.
    ''' </summary>
    Class ARP

        ''' <summary>
        ''' Deletes the ARP cache through netsh and logs netsh's reply, read after it exits.
        ''' </summary>
        Public Shared Sub Clear()
            Dim P As Process = New Process()

            '************************************************************************
            Log.Add(">Clear ARP Cache" + vbCrLf)
            '************************************************************************

            P.StartInfo.UseShellExecute = False
            P.StartInfo.CreateNoWindow = True

            P.StartInfo.RedirectStandardInput = True
            P.StartInfo.RedirectStandardOutput = True
            P.StartInfo.RedirectStandardError = True

            P.StartInfo.FileName = "netsh"
            P.StartInfo.Arguments = " interface ip delete arpcache"
            P.Start()
            P.WaitForExit()
            Log.Add(P.StandardOutput.ReadToEnd().Trim() + vbCrLf)

            P.Close()


            '************************************************************************
            Log.Add("<Clear ARP Cache" + vbCrLf)
            '************************************************************************
        End Sub

        ''' <summary>
        ''' Lists the ARP table with arp -a and logs it.
        ''' </summary>
        Public Shared Sub Show()
            Dim P As Process = New Process()

            '************************************************************************
            Log.Add(">Show ARP Cache" + vbCrLf)
            '************************************************************************

            P.StartInfo.UseShellExecute = False
            P.StartInfo.CreateNoWindow = True

            P.StartInfo.RedirectStandardInput = True
            P.StartInfo.RedirectStandardOutput = True
            P.StartInfo.RedirectStandardError = True

            P.StartInfo.FileName = "arp"
            P.StartInfo.Arguments = " -a"
            P.Start()
            ' The output is read before the wait, so a table larger than the pipe cannot stall arp.
            Log.Add(P.StandardOutput.ReadToEnd().Trim() + vbCrLf)
            P.WaitForExit()

            P.Close()

            '************************************************************************
            Log.Add("<Show ARP Cache" + vbCrLf)
            '************************************************************************
        End Sub

    End Class

    REM   ---------------------------------------------------------------
    REM   ---------------------------------------------------------------
    REM   ----------------------------- IPConfig ------------------------
    REM   ---------------------------------------------------------------
    REM   ---------------------------------------------------------------

    Class IPConfig
        ''' <summary>
        ''' Every member is Shared and works from the text of ipconfig /all; IPAddresses and IsDHCP
        ''' each run ipconfig again through All.
        ''' </summary>
        Const IPCONFIG_PATH = "ipconfig.exe" 'this requires windows root should be in the path

        ''' <summary>
        ''' Waits at most 5000 ms for ipconfig, then reads all standard output and turns each LF
        ''' into CRLF for display. When the process does not start or anything throws, the Return 0
        ''' gives the string "0"; the Finally closes the process and logs the exit marker on every
        ''' path.
        ''' </summary>
        Public Shared Function All() As String
            Const MAX_WAIT = 5000
            Dim P As Process = New Process()
            Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
            Try

                P.StartInfo.UseShellExecute = False
                P.StartInfo.CreateNoWindow = True
                P.StartInfo.RedirectStandardInput = True
                P.StartInfo.RedirectStandardOutput = True
                P.StartInfo.RedirectStandardError = True

                P.StartInfo.FileName = IPCONFIG_PATH
                P.StartInfo.Arguments = "/all"

                If P.Start Then
                    P.WaitForExit(MAX_WAIT)
                    ' ReadToEnd still waits for the stream to close, so the timeout above does not
                    ' bound the total time.
                    Dim s As String = P.StandardOutput.ReadToEnd()
                    s = s.Replace(vbLf, vbCrLf)
                    Return s
                Else
                    Log.Add("ERROR process not started" + vbCrLf)
                    Return 0
                End If

            Catch ex As Exception
                Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                Log.Add(ex.StackTrace + vbCrLf)
                Return 0
            Finally
                P.Close()
                Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
            End Try

        End Function
        ''' <summary>
        ''' Collects the value after each "IP Address" label in the ipconfig text. When ipconfig
        ''' fails, All returns "0", which holds no label, so the result is an empty collection
        ''' rather than Nothing.
        ''' </summary>
        Public Shared Function IPAddresses() As StringCollection
            Dim OutputString As String = String.Empty
            Dim StartPosition As Short = 1
            Dim StopPosition As Short
            Dim TempString As String
            Dim TempStringCollection As New StringCollection
            Dim TempReturnValue As StringCollection

            Const BeforeIPaddress As String = "IP Address. . . . . . . . . . . . : "
            Const AfterIPaddress As String = " "

            Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)

            Try
                OutputString = All()

                If Not String.IsNullOrEmpty(OutputString) Then
                    ' IndexOf gives -1 when the label is absent, making StartPosition exactly
                    ' BeforeIPaddress.Length - 1, the value the loop treats as "no more labels".
                    StartPosition = OutputString.IndexOf(BeforeIPaddress) + BeforeIPaddress.Length

                    While StartPosition <> BeforeIPaddress.Length - 1

                        ' The remaining text is cut to start at the value, so each later search
                        ' looks only past the labels already read.
                        OutputString = OutputString.Substring(StartPosition, OutputString.Length - StartPosition)
                        StopPosition = OutputString.IndexOf(AfterIPaddress) + AfterIPaddress.Length - 1

                        TempString = OutputString.Substring(0, StopPosition)
                        TempString = TempString.Trim()

                        TempStringCollection.Add(TempString)

                        StartPosition = OutputString.IndexOf(BeforeIPaddress) + BeforeIPaddress.Length
                    End While

                    TempReturnValue = TempStringCollection
                Else
                    Log.Add("Empty String" + vbCrLf)
                    TempReturnValue = Nothing
                End If

            Catch ex As Exception
                Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                Log.Add(ex.StackTrace + vbCrLf)
                TempReturnValue = Nothing
            Finally
                Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
            End Try

            Return TempReturnValue
        End Function 'IPAddress
        ''' <summary>
        ''' Scans every "Dhcp Enabled" label the same way IPAddresses scans addresses and returns
        ''' True at the first value "Yes", so one DHCP adapter among several is enough. Text with no
        ''' label, including the "0" All returns on failure, or an exception gives False.
        ''' </summary>
        Public Shared Function IsDHCP() As Boolean

            Dim OutputString As String = String.Empty
            Dim StartPosition As Short = 1
            Dim StopPosition As Short
            Dim TempString As String
            Dim TempReturnValue As Boolean

            Const BeforeDHCP As String = "Dhcp Enabled. . . . . . . . . . . : "
            Const AfterDHCP As String = " "

            Log.Add("> " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)

            Try
                OutputString = All()

                If Not String.IsNullOrEmpty(OutputString) Then
                    StartPosition = OutputString.IndexOf(BeforeDHCP) + BeforeDHCP.Length

                    While StartPosition <> BeforeDHCP.Length - 1

                        OutputString = OutputString.Substring(StartPosition, OutputString.Length - StartPosition)
                        StopPosition = OutputString.IndexOf(AfterDHCP) + AfterDHCP.Length - 1

                        TempString = OutputString.Substring(0, StopPosition)
                        TempString = TempString.Trim()

                        If TempString = "Yes" Then
                            ' These two log lines carry no line break, so the next log entry
                            ' continues on the same line.
                            Log.Add("IsDHCP if Yes")
                            TempReturnValue = True
                            ' Exit Try still runs the Finally block before the Return below.
                            Exit Try
                        Else
                            StartPosition = OutputString.IndexOf(BeforeDHCP) + BeforeDHCP.Length
                        End If
                    End While
                    Log.Add("IsDHCP if No")
                    TempReturnValue = False
                Else
                    Log.Add("Empty String" + vbCrLf)
                    TempReturnValue = False
                End If

            Catch ex As Exception
                Log.Add("ERROR " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
                Log.Add(ex.StackTrace + vbCrLf)
                TempReturnValue = False
            Finally
                Log.Add("< " + System.Reflection.MethodBase.GetCurrentMethod().Name.ToString + vbCrLf)
            End Try

            Return TempReturnValue
        End Function 'IsDHCP
    End Class 'IPConfig

    REM   ---------------------------------------------------------------
    REM   ---------------------------------------------------------------
    REM   ----------------------------- Ping ----------------------------
    REM   ---------------------------------------------------------------
    REM   ---------------------------------------------------------------

#Region "Ping"
    Function NetworkPing(IPa1, IPb1, IPc1, IPd1, IPa2, IPb2, IPc2, IPd2)
        Dim a As Integer
        Dim b As Integer
        Dim c As Integer
        Dim d As Integer

        Dim IPList As New List(Of String)
        Dim Dot As String = "."
        Try
            ' Both resets must come before Request, since completions start appending and may set
            ' Done as soon as the first ping is out.
            NetworkPingResponse.Clear()
            IPList.Clear()
            Ping.Done = False
            For a = System.Convert.ToInt16(IPa1) To Convert.ToInt16(IPa2)
                For b = Convert.ToInt16(IPb1) To Convert.ToInt16(IPb2)
                    For c = Convert.ToInt16(IPc1) To Convert.ToInt16(IPc2)
                        For d = Convert.ToInt16(IPd1) To Convert.ToInt16(IPd2)
                            IPList.Add(a.ToString + Dot + b.ToString + Dot + c.ToString + Dot + d.ToString)
                        Next
                    Next
                Next
            Next
            Ping.Request(IPList)
            ' In Windows Forms, Ping raises PingCompleted back on this UI thread, so the loop must
            ' keep pumping messages for any completion to run and set Done.
            While Not Network.Ping.Done
                Windows.Forms.Application.DoEvents()

            End While
            Return NetworkPingResponse

        Catch ex As Exception
            MsgBox("EXCEPTION - Ping Request " + ex.ToString + vbCrLf)
            Return NetworkPingResponse

        End Try

    End Function


    ''' <summary>
    ''' Tracks one batch of asynchronous pings: TotalPings is the batch size, ResponseCount the
    ''' completions so far, and AllPingsDone turns True when they meet.
    ''' </summary>
    Class PingList
        Private AllPingsDone As Boolean
        Private TotalPings As Integer
        Private ResponseCount As Integer

        ''' <summary>
        ''' NetworkPing sets this to False before a batch; Request and PingRequestCompleted set it
        ''' to True.
        ''' </summary>
        Public Property Done() As Boolean
            Get
                If AllPingsDone Then
                    Return True
                End If
                Return False

            End Get
            Set(ByVal value As Boolean)
                AllPingsDone = value
            End Set
        End Property

        ''' <summary>
        ''' Sends one ping per address with a 500 ms timeout, passing the address as the user state
        ''' so the completion handler knows which host answered. Each send uses its own Ping object,
        ''' because one Ping cannot run two SendAsync calls at once.
        ''' </summary>
        Sub Request(IPList)
            Const PING_TIMEOUT = 500

            Dim IPaddress As String
            Dim memCounter As PerformanceCounter
            Dim Sent As Integer = 0

            Try
                memCounter = New PerformanceCounter("Memory", "Available MBytes")
                TotalPings = IPList.count
                ResponseCount = 0
                For Each IPaddress In IPList
                    Dim P As New Ping
                    AddHandler P.PingCompleted, AddressOf PingRequestCompleted
                    P.SendAsync(IPaddress, PING_TIMEOUT, IPaddress)
                    Sent += 1
                    ' Available MBytes under 600 pauses through Util.Wait after this send and logs
                    ' it, slowing the batch while free memory is low.
                    If (memCounter.RawValue < 600) Then 'SO when the computer memory gets low the program is throttled down
                        Util.Wait(1)
                        Log.Add("No memory ... wait" + vbCrLf)
                    End If
                Next
                memCounter.Dispose()

            Catch ex As Exception
                MsgBox("EXCEPTION - Ping Request " + ex.ToString())
                ' Only the pings that went out complete.
                TotalPings = Sent
            End Try
            ' An empty list, or replies that all came in while sending, leave no completion to end
            ' the batch.
            If ResponseCount >= TotalPings Then AllPingsDone = True

        End Sub
        ''' <summary>
        ''' Runs once per ping. It counts the completion, records "address true" for a Success reply
        ''' and "address false" for anything else, including timeouts and errors, then detaches and
        ''' disposes the Ping that raised it. The completion that brings ResponseCount to TotalPings
        ''' sets AllPingsDone, releasing the wait in NetworkPing.
        ''' </summary>
        Public Sub PingRequestCompleted(ByVal sender As Object, ByVal e As System.Net.NetworkInformation.PingCompletedEventArgs)
            Dim LastOctet As Integer = 0
            Dim ArgList() As String
            Dim TimeString As String

            Try
                ArgList = e.UserState.ToString.Split(".")
                LastOctet = Convert.ToInt16(ArgList(3))
                ResponseCount += 1

                ' A ping that fails (the address cannot be reached at all) has an Error and no Reply.
                If e.Error Is Nothing Then TimeString = e.Reply.RoundtripTime
                If (e.Error Is Nothing AndAlso e.Reply.Status = System.Net.NetworkInformation.IPStatus.Success) Then
                    NetworkPingResponse.Add(e.UserState.ToString + " " + "true")
                Else
                    NetworkPingResponse.Add(e.UserState.ToString + " " + "false")
                End If

                ' The sender is the Ping created for this address in Request; each one is disposed
                ' once its single reply is handled.
                With CType(sender, System.Net.NetworkInformation.Ping)
                    RemoveHandler .PingCompleted, AddressOf PingRequestCompleted
                    .Dispose()
                End With

                If (ResponseCount = TotalPings) Then
                    AllPingsDone = True

                End If


            Catch ex As Exception
                MsgBox("EXCEPTION - Ping Request Received " + ex.ToString())

            End Try

        End Sub

    End Class
#End Region
End Class
