''' <summary>
''' Moves one file to or from an SSH host with the scp protocol, and runs two shell commands on that
''' host. UploadFile and DownloadFile each create a fresh session in wodSSH1 and set its Command to
''' scp in sink (-t) or source (-f) mode before ConnectToServer connects. Then the scp header, the
''' data and zero-byte replies are exchanged, and the session is disposed. Firmware and Config share
''' wodSSH2: each waits for a "#" prompt, sends a command, then waits for the host to answer pings.
''' The button handlers pass the five text boxes in as local path, remote path, host, user and
''' password.
''' </summary>
Public Class SCP
	''' <summary>
	''' Replaced at the start of every transfer, so ConnectToServer, SetupSCPUpload and the transfer
	''' routines all act on the session just created.
	''' </summary>
	Private wodSSH1 As WeOnlyDo.Client.SSH

	Private Sub SCP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Log.Show()
	End Sub

	''' <summary>
	''' Command must be set before ConnectToServer so the remote side runs scp as a receiver, and
	''' the header must be sent before any data bytes.
	''' </summary>
	Public Sub UploadFile(ByVal localFile, ByVal remoteFile, ByVal ip, ByVal user, ByVal pass)
		wodSSH1 = New WeOnlyDo.Client.SSH
		wodSSH1.Command = "scp -t " + (remoteFile)
		ConnectToServer(ip, user, pass)
		Log.Add("Connected" + vbNewLine)
		SetupSCPUpload(localFile)
		Log.Add("Upload File" + vbNewLine)
		ScpFileUpload(localFile)
		Log.Add("File Uploaded" + vbNewLine)
		wodSSH1.Dispose()
	End Sub

	''' <summary>
	''' No header is sent from this side, because in -f mode the server sends its own header and
	''' ScpFileDownload reads it.
	''' </summary>
	Public Sub DownloadFile(ByVal localFile, ByVal remoteFile, ByVal ip, ByVal user, ByVal pass)
		wodSSH1 = New WeOnlyDo.Client.SSH
		wodSSH1.Command = "scp -f " + (remoteFile)
		ConnectToServer(ip, user, pass)
		Log.Add("Connected" + vbNewLine)
		Log.Add("Download File" + vbNewLine)
		ScpFileDownload(localFile)
		Log.Add("File Downloaded" + vbNewLine)
		wodSSH1.Dispose()
	End Sub

	''' <summary>
	''' Callers must have created wodSSH1 first, since every option is set on it before Connect;
	''' List1 is emptied on each connection.
	''' </summary>
	Private Sub ConnectToServer(ByVal ip, ByVal user, ByVal pass)
		wodSSH1.LicenseKey = "YOUR-LICENSE-KEY"
		wodSSH1.Hostname = ip
		wodSSH1.Login = user
		wodSSH1.Password = pass
		wodSSH1.AllocatePty = False
		wodSSH1.Protocol = WeOnlyDo.Client.SSH.SupportedProtocols.SSH2
		wodSSH1.Blocking = True
		List1.Items.Clear()
		List1.Update()
		Log.Add("Connecting to " + ip + vbNewLine)
		wodSSH1.Connect()
	End Sub

	Private Sub SetupSCPUpload(ByVal localfile)
		wodSSH1.Blocking = True
		Dim fileLength As Integer
		Dim fileName As String
		Dim Base As String
		fileLength = FileLen(localfile)
		fileName = System.IO.Path.GetFileName(localfile)
		' GetFileName has already dropped the folder part, so this check finds a backslash only if
		' one is still left in the name.
		Base = InStrRev(fileName, "\")
		If Base > 0 Then
			fileName = Mid(fileName, Base + 1)
		End If
		' SCP header: mode, byte count, name. "c:\WS5-v3.6.1.bin" of 1000 bytes gives "C0644 1000
		' WS5-v3.6.1.bin"; only the file name is kept, as scp takes no path there.
		fileName = "C0644 " + fileLength.ToString + " " + fileName + vbLf

		wodSSH1.Send(fileName)
	End Sub

	''' <summary>
	''' Reads the file one byte at a time with FileGet at 1-based position i into a 400-byte buffer.
	''' Each full buffer is sent, and the loop waits, pumping events, until DataOut is zero before
	''' refilling. A 1000-byte file goes out as 400, 400, then the last 200 after the loop.
	''' </summary>
	Private Sub ScpFileUpload(ByVal localfile)
		Dim myChar As Byte
		Dim localbuffer() As Byte
		Dim fileSize As Integer, percent As Integer
		Dim databuff As Short
		Dim i As Integer

		Dim percentage As Integer = 5

		wodSSH1.Blocking = True

		ReDim localbuffer(399)

		fileSize = FileLen(localfile)
		Log.Add("Local file length " + fileSize.ToString + vbNewLine)

		databuff = 0

		FileOpen(1, CStr(localfile), OpenMode.Binary, , , 1)

		Log.Add("Upload file .")
		For i = 1 To fileSize
			' percent starts at 0, so the first dot appears at i = 1; for 1000 bytes the next
			' appears at i = 51 (5.1 > 5), giving about one dot per 5%.
			If ((i / fileSize) * 100) > percent Then
				Log.Add(".")
				percent += percentage
			End If

			FileGet(1, myChar, i)

			localbuffer(databuff) = myChar
			databuff += 1

			If databuff >= 400 Then
				wodSSH1.Send(localbuffer)
				databuff = 0

				Do Until wodSSH1.DataOut = 0
					Application.DoEvents()
				Loop
			End If
		Next

		FileClose(1)

		If databuff > 0 Then
			' Shrinks the buffer to the unsent count so no stale bytes follow, e.g. 200 left gives
			' indices 0..199.
			ReDim Preserve localbuffer(databuff - 1)
			wodSSH1.Send(localbuffer)
		End If

		' All data must have left before the closing zero byte, or the zero could be queued behind
		' file bytes.
		Do Until wodSSH1.DataOut = 0
			Application.DoEvents()
		Loop

		' A zero byte after the data tells the receiver the file was sent in full.
		Dim zeroByte(0) As Byte
		zeroByte(0) = 0

		wodSSH1.Send(zeroByte)
		wodSSH1.SendEOF()
		Application.DoEvents()

		Log.Add(" done" + vbNewLine)
	End Sub

	''' <summary>
	''' Sends a zero byte to start the remote scp, reads the header line up to LF and takes its
	''' second space-separated field as the size: "C0644 1000 name" gives 1000. It then acknowledges
	''' with another zero byte and writes received chunks until that many bytes are stored.
	''' </summary>
	Private Sub ScpFileDownload(ByVal localFile)
		Dim header As String
		Dim received As Byte()
		Dim zeroByte(0) As Byte
		zeroByte(0) = 0
		wodSSH1.Send(zeroByte)
		wodSSH1.Blocking = True
		header = wodSSH1.WaitFor(vbLf)
		Dim headerFields() As String = Split(header, " ")
		Dim bufSize As Integer
		bufSize = System.Math.Round(Val(headerFields(1)))
		Dim i
		Dim lastIndex As Integer
		wodSSH1.Send(zeroByte)
		Log.Add("Remote file length " + bufSize.ToString + vbNewLine)

		On Error GoTo 0
		' Binary mode writes over an existing file without shortening it, so the old one goes first.
		System.IO.File.Delete(CStr(localFile))
		FileOpen(1, CStr(localFile), OpenMode.Binary, , , 1)
		Log.Add("Download file .")
		' The loop ends once bufSize reaches zero; any bytes in the last chunk beyond the size are
		' dropped.
		Do While bufSize > 0
			received = wodSSH1.ReceiveData
			lastIndex = UBound(received)
			Log.Add(".")
			Debug.Print("Received " & CStr(lastIndex) & " bytes")
			' Limits the write to the bytes still owed: 15 received with 10 remaining gives
			' lastIndex = 9, writing 10.
			If lastIndex > bufSize - 1 Then lastIndex = bufSize - 1
			Debug.Print("Need " & CStr(lastIndex) & " bytes")
			For i = 0 To lastIndex
				FilePut(1, received(i))
				bufSize -= 1
				Application.DoEvents()
			Next
		Loop

		FileClose(1)
		Application.DoEvents()
		wodSSH1.Send(zeroByte)
		wodSSH1.SendEOF()
		Application.DoEvents()

		Log.Add(" done" + vbNewLine)
	End Sub

	''' <summary>
	''' Text1 takes the dialog's FileName whenever ShowDialog raised no error.
	''' </summary>
	Private Sub FileDialog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		On Error Resume Next
		CMD1Open.ShowDialog()
		If Err.Number = 0 Then Text1.Text = CMD1Open.FileName
		On Error GoTo 0
	End Sub

	Private Sub UploadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
		UploadFile(Text1.Text, Text2.Text, Text3.Text, Text4.Text, Text5.Text)
	End Sub

	Private Sub DownloadFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
		DownloadFile(Text1.Text, Text2.Text, Text3.Text, Text4.Text, Text5.Text)
	End Sub

	Private Sub Config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
		' Config takes host, user and password first, then Text1 as the file it reads the new
		' address from.
		Config(Text3.Text, Text4.Text, Text5.Text, Text1.Text)
	End Sub

	Private Sub Firmware_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
		Firmware(Text3.Text, Text4.Text, Text5.Text)
	End Sub

	''' <summary>
	''' Shared by Firmware and Config; each creates it anew and sets it to Nothing in Finally.
	''' </summary>
	Dim wodSSH2 As WeOnlyDo.Client.SSH
	''' <summary>
	''' Connects, waits for the "#" prompt, runs "fwupdate -m" expecting "#" again and logs the
	''' output, then waits for ip to answer pings. Any exception is logged with its stack trace
	''' rather than passed to the caller.
	''' </summary>
	Public Sub Firmware(ByVal ip, ByVal user, ByVal pass)
		wodSSH2 = New WeOnlyDo.Client.SSH
		Dim res As String = String.Empty

		Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & vbNewLine)
		Try
			wodSSH2.LicenseKey = "YOUR-LICENSE-KEY"
			wodSSH2.Hostname = ip
			wodSSH2.Login = user
			wodSSH2.Password = pass
			wodSSH2.Protocol = WeOnlyDo.Client.SSH.SupportedProtocols.SSH2
			wodSSH2.Blocking = True
			Log.Add("Connecting to " + ip + vbNewLine)
			wodSSH2.Connect()
			Log.Add("Connected" & vbNewLine)
			wodSSH2.WaitFor("#")

			Log.Add("Upgrade Firmware" & vbNewLine)
			res = wodSSH2.Execute("fwupdate -m" & vbLf, "#", 5)
			Log.Add(res & vbNewLine)
			Util.WaitForPingFrom(ip, 1, 1)

		Catch ex As Exception
			Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & vbNewLine)
			Log.Add(ex.StackTrace & vbNewLine)
		Finally
			wodSSH2 = Nothing
			Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & vbNewLine)
		End Try
	End Sub

	Public Sub Config(ByVal ip, ByVal user, ByVal pass, ByVal newFile)
		wodSSH2 = New WeOnlyDo.Client.SSH
		Dim newIP As String = String.Empty
		Dim res As String = String.Empty

		Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & vbNewLine)
		Try
			wodSSH2.LicenseKey = "YOUR-LICENSE-KEY"
			wodSSH2.Hostname = ip
			wodSSH2.Login = user
			wodSSH2.Password = pass
			wodSSH2.Protocol = WeOnlyDo.Client.SSH.SupportedProtocols.SSH2
			wodSSH2.Blocking = True
			wodSSH2.Connect()
			wodSSH2.WaitFor("#")

			res = wodSSH2.Execute("save" & vbLf, "#", 5)
			' Sent without waiting for a reply, as the host stops answering while it restarts.
			wodSSH2.Send("reboot" & vbLf)

			' The address to ping is read from newFile, since the host may come back at a
			' different address than the one just used.
			newIP = Files.IPFromRadioConfigFile(newFile)
			Util.WaitForPingFrom(newIP, 1, 1)

		Catch ex As Exception
			Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & vbNewLine)
			Log.Add(ex.StackTrace & vbNewLine)
		Finally
			wodSSH2 = Nothing
			Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString & vbNewLine)
		End Try
	End Sub

End Class
