''' <summary>
''' Covers the main window's log: saving it encrypted, its clear, stamp, hide and show buttons,
''' saving with no file name, and the password shortcut. Results are read from the log box, from log
''' text captured by Logged, or from the newest encrypted run log on disk, decrypted through the
''' program's Encryption form.
''' </summary>
<Collection("App")>
Public Class MainWindowTests

    <Fact>
    Public Sub RunLogIsSavedEncrypted()
        ' Stop HTTP Server before any start logs an error's stack trace; the log is shown at
        ' several widths, so Mono wraps that line at its end at some of them.
        Ui(Sub()
               Forms.TUtil.tsRepair.PerformClick()
               Forms.Repair.btnHT503.PerformClick()
               Forms.HT503.Button20.PerformClick()
               ' The HTTP form is disposed before the loop, and the asserts later expect the saved
               ' log to hold the StopServer error with its stack trace.
               Forms.HTTP.Dispose()
               Forms.TUtil.tsLogShow.PerformClick()
           End Sub)
        ' Widths 480 to 520 in steps of 2 give 21 passes; each clears the box with Button3 (the
        ' clear used in the test below), adds the marker line, triggers the error and saves
        ' encrypted.
        For width As Integer = 480 To 520 Step 2
            Ui(Sub() Forms.Log.Width = width)
            Ui(Sub()
                   Forms.Log.Button3.PerformClick()
                   Forms.Log.Add("run log check" & vbCrLf)
                   Forms.HT503.Button20.PerformClick()
                   Forms.Log.SaveLogEncrypted()
               End Sub)
        Next
        ' The newest Run Log file by write time is the one saved in the last pass.
        Dim saved As String = New DirectoryInfo("c:/valmezo/log").GetFiles("Run Log - *.ttxt").OrderBy(Function(f) f.LastWriteTime).Last().FullName
        Assert.DoesNotContain("run log check", IO.File.ReadAllText(saved))
        Ui(Sub() Forms.Encryption.DecryptFile(saved, "runlog.rtf"))
        Assert.Contains("run log check", IO.File.ReadAllText("runlog.rtf"))
        Assert.Contains("ERROR StopServer", IO.File.ReadAllText("runlog.rtf"))
        Assert.Contains("at TUtil.HTTP.StopServer", IO.File.ReadAllText("runlog.rtf"))
        ' Saving encrypted must leave no plain RunLog.txt behind.
        Assert.False(IO.File.Exists("c:/valmezo/log/RunLog.txt"))
    End Sub

    <Fact>
    Public Sub LogButtonsClearStampHideAndShow()
        Ui(Sub()
               Forms.TUtil.tsLogShow.PerformClick()
               Forms.Log.Button3.PerformClick()
               Forms.Log.Button4.PerformClick()
           End Sub)
        Assert.Contains(Now.Year.ToString(), Ui(Function() Forms.Log.RichTextBox1.Text))
        Assert.DoesNotContain("= = = =", Ui(Function() Forms.Log.RichTextBox1.Text))
        Ui(Sub() Forms.Log.Button2.PerformClick())
        Assert.False(Ui(Function() Forms.Log.Visible))
        Ui(Sub() Forms.TUtil.tsLogShow.PerformClick())
        Assert.True(Ui(Function() Forms.Log.Visible))
    End Sub

    <Fact>
    Public Sub LogSaveWithoutAFileNameSaysSo()
        Ui(Sub() Forms.TUtil.tsLogShow.PerformClick())
        Assert.Contains("No Save Filename", Logged(Sub() Forms.Log.Button1.PerformClick()))
    End Sub

    <Fact>
    Public Sub ShortcutWithAWrongPasswordShowsNoTab()
        ' Shift+Alt+P goes straight to the key handler; with no right password given, the log must
        ' show the key was seen and the password failed.
        Dim log As String = Logged(Sub() Forms.TUtil.TUtil_KeyDown(Forms.TUtil, New KeyEventArgs(Keys.P Or Keys.Shift Or Keys.Alt)))
        Assert.Contains("Detected SHIFT+ALT+P", log)
        Assert.Contains("Password for Mode P Failed", log)
    End Sub

End Class
