' Keeps a running, scrollable text log in a form that other code writes to through Add, and lets
' the user save it, clear it, stamp the time or hide the window. Add formats each piece of text by
' its first character. A '>' opens a nesting level and a '<' closes it; both are drawn
' right-aligned, with a dash prefix as long as the current depth and a millisecond timestamp. All
' other text goes in left-aligned as given. The depth counter pad is shared across calls, so the
' indentation stays right only when entry and exit lines come in pairs.
Imports System.IO

Public Class Log

    Private defaultDirectory As String = "c:/valmezo/log/"
    Private tempFilename As String = "RunLog.txt"
    ''' <summary>
    ''' This name is computed once, when the form is created, so every save from this instance
    ''' suggests the same name. The time uses dashes because colons are not allowed in Windows file
    ''' names.
    ''' </summary>
    Private defaultFilename As String = "Run Log - " & My.Application.Info.Title & " - " & Now.ToString("dd MMM yyyy hh-mm-ss tt") & ".ttxt"
    ''' <summary>
    ''' Holds the current nesting depth: each '&gt;' line raises it by one and each '&lt;' line
    ''' lowers it by one.
    ''' </summary>
    Private pad As Integer
    Private failing As Boolean

    Private Sub Log_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' With HideSelection off, the caret stays shown, so appended text scrolls into view. The
        ' same logic runs in the checkbox handler, which keeps the startup state matching the
        ' checkbox.
        If cbAutoScroll.Checked = True Then
            RichTextBox1.HideSelection = False
        Else
            RichTextBox1.HideSelection = True
        End If
        Me.Update()
    End Sub

    Delegate Sub AddCallback(ByVal [text] As String)

    Public Sub Add(ByVal Text As String)
        Try

            ' cross thread create
            If (Me.RichTextBox1.InvokeRequired) Then
                ' When Add is called from a worker thread, it reposts itself through Invoke so
                ' that the RichTextBox is touched only on the UI thread. Invoke waits until that
                ' call has finished.
                Dim d As New AddCallback(AddressOf Add)
                Me.Invoke(d, New Object() {Text})

                ' normal
            Else

                ' Mono's stack traces end in a space; where a wrapped line ends in a space before
                ' CR LF, Mono's RichTextBox splits CR from LF and can no longer save or read its lines.
                Text = Text.Replace(" " & vbCrLf, vbCrLf)

                ' --- increment alignment padding for "begin indicators"
                If Text.StartsWith(">") Then
                    ' For example, with pad at 0, the text '> StartServer' plus CR LF loses its
                    ' line break, pad becomes 1 and PadLeft adds one dash, giving '->
                    ' StartServer'. Two spaces, the timestamp and a fresh CR LF are then added.
                    If Text.Contains(vbCrLf) = True Then Text = Text.Replace(vbCrLf, "")
                    pad += 1
                    Text = Text.PadLeft(Text.Length + pad, "-"c)
                    Text &= "  " & Now.ToString("dd MMM yyyy hh:mm:ss.fff") & vbCrLf
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Right
                    RichTextBox1.AppendText(Text)
                    RichTextBox1.Update()

                    ' --- decrement alignment padding level for "end indicators"
                ElseIf Text.StartsWith("<") And pad > 0 Then
                    If Text.Contains(vbCrLf) = True Then Text = Text.Replace(vbCrLf, "")
                    Text = Text.PadLeft(Text.Length + pad, "-"c)
                    Text &= "  " & Now.ToString("dd MMM yyyy hh:mm:ss.fff") & vbCrLf
                    pad -= 1
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Right
                    RichTextBox1.AppendText(Text)
                    RichTextBox1.Update()

                    ' --- indent inside block
                ElseIf Text.StartsWith(".") And pad > 0 Then
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Left
                    RichTextBox1.AppendText(Text)
                    RichTextBox1.Update()

                Else
                    RichTextBox1.SelectionAlignment = HorizontalAlignment.Left
                    RichTextBox1.AppendText(Text)
                    RichTextBox1.Update()
                End If

            End If

        Catch ex As Exception
            ' The error is written once: an Add that fails again while writing it stops there.
            If Not failing Then
                failing = True
                Me.Add("ERROR " & System.Reflection.MethodInfo.GetCurrentMethod.Name.ToString & vbCrLf)
                Me.Add(ex.StackTrace & vbCrLf)
                failing = False
            End If

        Finally
        End Try

    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The dialog suggests the log folder and the name built at creation. If the user cancels
        ' or leaves the name empty, a note is added to the log instead of saving.
        SaveFileDialog1.InitialDirectory = defaultDirectory
        SaveFileDialog1.FileName = defaultFilename
        SaveFileDialog1.Filter = "Text File|*.txt|All Files|*.*"
        SaveFileDialog1.Title = "Save Log File"

        ' If the file name is not an empty string open it for saving.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK AndAlso SaveFileDialog1.FileName <> "" Then
            ' SaveFile with only a path writes rich text format, whatever extension was chosen.
            RichTextBox1.SaveFile(SaveFileDialog1.FileName)

        Else
            Me.Add("No Save Filename")
        End If
    End Sub

    Private Sub Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hiding the form instead of closing it keeps the form and its text alive, so later Add
        ' calls still have a window to write to.
        Me.Visible = False
    End Sub

    Private Sub Clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Clearing does not reset pad, so the indentation depth carries on from before the clear.
        RichTextBox1.Clear()
    End Sub

    Private Sub DateTime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Now is turned into text using the current culture's default date format.
        Me.Add(Now & vbCrLf)
    End Sub

    Private Sub AutoScroll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAutoScroll.CheckedChanged
        If cbAutoScroll.Checked = True Then
            RichTextBox1.HideSelection = False
        Else
            RichTextBox1.HideSelection = True
        End If
        Me.Update()

    End Sub

    Public Sub SaveLogEncrypted()

        ' --- save encrypted run log
        If Directory.Exists(defaultDirectory) = False Then
            Directory.CreateDirectory(defaultDirectory)
        End If
        ' The plain log is first written to a temporary file because EncryptFile reads from a
        ' source path and writes to a destination path. The plain copy is deleted after encryption
        ' returns.
        RichTextBox1.SaveFile(defaultDirectory & tempFilename)
        Encryption.EncryptFile(defaultDirectory & tempFilename, defaultDirectory & defaultFilename)
        File.Delete(defaultDirectory & tempFilename)

    End Sub

End Class
