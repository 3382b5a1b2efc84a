''' <summary>
''' A Windows Forms form that gathers file utilities: a file picker, find-and-replace across a whole
''' file, reading an address out of two kinds of config text, a line-by-line string comparison, and
''' string or file encryption through the Encryption class. Each button handler passes text-box
''' values straight to a worker method. Each worker writes a "&gt; name" entry marker and a "&lt;
''' name" exit marker to Log. Failures are caught and logged with their stack trace rather than
''' rethrown. ReplaceStringInFile hands the original and replaced text to StringDiff, so the log
''' lists every changed line.
''' </summary>
Public Class Files

    Private Sub Files_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Shows the Log window as soon as this form loads, so the entries the workers write are
        ' visible.
        Log.Show()
    End Sub
    Public Sub BrowseFilename_Click(sender As Object, e As EventArgs) Handles Button1.Click
        TextBoxFilename.Text = BrowseFilename(TextBoxDirectory.Text, TextBoxFile.Text)
    End Sub
    Public Function BrowseFilename(initialDirectory, initialFile) As String
        OpenFileDialog1.InitialDirectory = initialDirectory
        OpenFileDialog1.Title = "Open a File"
        OpenFileDialog1.Filter = "All Files|*.*"
        OpenFileDialog1.FileName = initialFile
        ' The dialog result is ignored, so after Cancel the method returns whatever FileName still
        ' holds, normally the initialFile passed in.
        OpenFileDialog1.ShowDialog()
        Return OpenFileDialog1.FileName
    End Function
    Private Sub Replace_Click(sender As Object, e As EventArgs) Handles btnReplace.Click
        ReplaceStringInFile(tbInFile.Text, tbOutFile.Text, tbInString.Text, tbOutString.Text)
    End Sub
    Public Sub ReplaceStringInFile(ByVal inFile, ByVal outFile, ByVal findString, ByVal replaceString)
        Dim sFileContent As String = String.Empty
        Dim sReplacement As String = String.Empty
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        Try
            If (System.IO.File.Exists(inFile)) Then
                Log.Add("Replace: " + findString + vbCrLf)
                Log.Add("With: " + replaceString + vbCrLf)
                Log.Add("From: " & inFile.ToString & vbCrLf)
                Log.Add("To: " & outFile.ToString & vbCrLf)
                sFileContent = System.IO.File.ReadAllText(inFile)
                ' An empty findString makes String.Replace throw, which the Catch block logs.
                sReplacement = sFileContent.Replace(findString, replaceString)
                ' Creates or overwrites outFile. Passing the same path as inFile rewrites it in
                ' place, because the content was already read.
                System.IO.File.WriteAllText(outFile, sReplacement)
                StringDiff(sFileContent, sReplacement)

            Else
                Log.Add("File " + inFile + " not found" + vbCrLf)
            End If
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        End Try

    End Sub
    Public Function IPFromTelConfigFile(ByVal filePathName) As String
        Dim sFileContent As String = String.Empty
        Dim ip As String = String.Empty

        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        Try
            If (System.IO.File.Exists(filePathName)) Then
                sFileContent = System.IO.File.ReadAllText(filePathName)
                ip = Util.InfoFromString(sFileContent, "P9=", vbLf)
                ip = ip & "." & Util.InfoFromString(sFileContent, "P10=", vbLf)
                ip = ip & "." & Util.InfoFromString(sFileContent, "P11=", vbLf)
                ip = ip & "." & Util.InfoFromString(sFileContent, "P12=", vbLf)
                Return ip
            End If
            ' The integer 0 is converted to the string "0", so callers get "0" when the file is
            ' missing or reading fails. The Finally marker is still logged.
            Return 0

        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
            Return 0
        Finally
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        End Try
    End Function
    Public Function IPFromRadioConfigFile(ByVal filePathName) As String
        Dim sFileContent As String = String.Empty
        Dim ip As String = String.Empty

        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        Try
            If (System.IO.File.Exists(filePathName)) Then
                sFileContent = System.IO.File.ReadAllText(filePathName)
                ' A single key holds the whole address, so its value is returned as found.
                ip = Util.InfoFromString(sFileContent, "netconf.3.ip=", vbLf)
                Return ip
            End If
            Return 0

        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
            Return 0
        Finally
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        End Try
    End Function
    Private Sub Diff_Click(sender As Object, e As EventArgs) Handles Button2.Click
        StringDiff(tbInString.Text, tbOutString.Text)
    End Sub
    Private Sub StringDiff(ByVal str1, ByVal str2)
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        Try

            ' Splitting on LF alone leaves a trailing CR on CRLF lines. That CR takes part in the
            ' comparison, but Trim hides it in the logged text.
            Dim lineArray1() As String = str1.ToString().Split(vbLf)
            Dim lineArray2() As String = str2.ToString().Split(vbLf)
            Dim i As Integer
            ' Lines are paired by index over the first string only; extra lines in the second
            ' string are never compared, and a line the second string lacks compares as empty.
            For i = 0 To lineArray1.Length - 1
                Dim line2 As String = If(i < lineArray2.Length, lineArray2(i), String.Empty)
                ' String.Compare returns a nonzero value when the lines differ in any character or
                ' in case, and that value is treated as True.
                If String.Compare(lineArray1(i), line2) Then
                    ' Line numbers in the log start at 0.
                    Log.Add("Line: " + i.ToString + vbCrLf)
                    Log.Add(Chr(9) & "Replaced: " & lineArray1(i).Trim + vbCrLf)
                    Log.Add(Chr(9) & "With: " & line2.Trim + vbCrLf)
                End If
            Next

        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
        Finally
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        End Try
    End Sub

    Private Sub btnEncryptString_Click(sender As Object, e As EventArgs) Handles btnEncryptString.Click
        ' The Encryption class does the actual work. These four handlers only copy text-box
        ' contents in and, for strings, show the result.
        tbEncryptOutString.Text = Encryption.EncryptString(tbEncryptInString.Text)
    End Sub

    Private Sub btnDecryptString_Click(sender As Object, e As EventArgs) Handles btnDecryptString.Click
        tbDecryptOutString.Text = Encryption.DecryptString(tbDecryptInString.Text)
    End Sub

    Private Sub btnEncryptFile_Click(sender As Object, e As EventArgs) Handles btnEncryptFile.Click
        Encryption.EncryptFile(tbEncryptInFile.Text, tbEncryptOutFile.Text)
    End Sub

    Private Sub btnDecryptFile_Click(sender As Object, e As EventArgs) Handles btnDecryptFile.Click
        Encryption.DecryptFile(tbDecryptInFile.Text, tbDecryptOutFile.Text)
    End Sub
End Class
