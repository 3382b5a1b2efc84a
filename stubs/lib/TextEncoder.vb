' Stand-in for Grandstream's configuration-file generator (com.grandstream.provision.TextEncoder),
' which no package registry serves. It writes the adapter's binary configuration file in the
' published layout of that device family:
'   bytes 0-3   length of the whole file in 16-bit words (big-endian)
'   bytes 4-5   checksum: makes the 16-bit big-endian sum of all words of the file zero
'   bytes 6-11  the device's MAC address
'   bytes 12-15 CR LF CR LF
'   then the Pn=value pairs joined by "&", ended by "&gnkey=0b82", padded with a zero byte to an
'   even length.
' The layout says nothing of an encrypted variant, so the encrypt flag is accepted and changes
' nothing here.
Imports System.IO
Imports System.Text

Namespace com.grandstream.provision

    Public Class TextEncoder

        Public Shared Sub Encode(ByVal inFile As String, ByVal outFile As String, ByVal mac As String, ByVal encrypt As Boolean)
            Dim pairs As New List(Of String)
            For Each line As String In File.ReadAllLines(inFile)
                Dim pair As String = line.Trim()
                If pair.StartsWith("P") AndAlso pair.Contains("=") Then pairs.Add(pair)
            Next
            Dim body As New List(Of Byte)(Encoding.ASCII.GetBytes(String.Join("&", pairs) & "&gnkey=0b82"))
            If body.Count Mod 2 = 1 Then body.Add(0)

            Dim data As New List(Of Byte)
            Dim words As Integer = (16 + body.Count) \ 2
            data.AddRange(New Byte() {CByte((words >> 24) And 255), CByte((words >> 16) And 255), CByte((words >> 8) And 255), CByte(words And 255), 0, 0})
            Dim hex As String = mac.Replace(":", "").Replace("-", "")
            For i As Integer = 0 To 5
                data.Add(Convert.ToByte(hex.Substring(i * 2, 2), 16))
            Next
            data.AddRange(New Byte() {13, 10, 13, 10})
            data.AddRange(body)

            Dim sum As Integer = 0
            For i As Integer = 0 To data.Count - 1 Step 2
                sum = (sum + (CInt(data(i)) << 8) + data(i + 1)) And &HFFFF
            Next
            Dim check As Integer = (&H10000 - sum) And &HFFFF
            data(4) = CByte(check >> 8)
            data(5) = CByte(check And 255)
            File.WriteAllBytes(outFile, data.ToArray())
        End Sub

    End Class

End Namespace
