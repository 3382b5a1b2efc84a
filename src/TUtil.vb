''' <summary>
''' Acts as the MDI parent window of a modal app: on load it writes a banner to Log and, only if
''' Startup reports success, closes Startup, sets which toolstrip tabs are visible and opens the
''' Check child by simulating a click; otherwise it closes itself. Each toolstrip handler sizes this
''' form around one child form, makes it an MDI child, maximizes it and shows it. The public
''' progress-bar and cursor helpers give other forms a way to show busy state here. Tabs hidden in
''' release builds can be revealed at run time through Shift+Alt key combinations gated by
''' PasswordOK, and closing the form always saves the log through Log.SaveLogEncrypted.
''' </summary>
Public Class TUtil

#If DEBUG Then
    ''' <summary>
    ''' The constant mirrors the build configuration, so StartupTabs can choose its branch with a
    ''' plain If instead of a preprocessor block.
    ''' </summary>
    Const DEBUG As Boolean = True
#Else
    Const DEBUG As Boolean = False
#End If

    Private Sub TUtil_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The banner is written before Startup.Successful is checked, so launches that go on to
        ' fail still leave a log header.
        Log.Add("= = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = =" + vbCrLf)
        Log.Add(My.Application.Info.CompanyName.ToString + vbCrLf + My.Application.Info.Description.ToString + vbCrLf + _
                My.Application.Info.ProductName.ToString + " " + My.Application.Info.Version.ToString + vbCrLf + My.Application.Info.Copyright.ToString + vbCrLf)
        Log.Add(Now + vbCrLf)
        Log.Add("= = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = = =" + vbCrLf)
        If Startup.Successful Then
            Startup.Close()         ' remove the modal form for a modal app
            StartupTabs()
            ' StartupTabs runs first and makes tsCheck visible in both builds, so the Check child
            ' is the first form shown after a successful start.
            tsCheck.PerformClick()
        Else
            ' Closing here still raises FormClosing, so the log is saved even when startup did not
            ' succeed.
            Me.Close()              ' exit this modal app
        End If
    End Sub

    Private Sub TUtil_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close path, including the failure branch in Load, so whatever Log
        ' collected is written out each time.
        Log.SaveLogEncrypted()
    End Sub


    ''' <summary>
    ''' In a release build only Check, Install and About are visible; the other tabs can only be
    ''' revealed later through the Shift+Alt combinations handled in TUtil_KeyDown.
    ''' </summary>
    Private Sub StartupTabs()
        If DEBUG Then
            ' Activate these tabs in Debug mode
            tsCheck.Visible = True
            tsInstall.Visible = True
            tsExplore.Visible = True
            tsProgram.Visible = True
            tsRepair.Visible = True
            tsBuild.Visible = True
            tsLog.Visible = True
            tsView.Visible = True
            tsAbout.Visible = True
        Else
            ' Activate (hide) these tabs in shipping mode
            tsCheck.Visible = True
            tsInstall.Visible = True
            tsExplore.Visible = False
            tsProgram.Visible = False
            tsRepair.Visible = False
            tsBuild.Visible = False
            tsLog.Visible = False
            tsView.Visible = False
            tsAbout.Visible = True
        End If
    End Sub

#Region "UpdateProgressOrStatus"

    ''' <summary>
    ''' Marquee style animates no matter what Value is; Minimum, Maximum and Value are set up front
    ''' so that StopProgressBar's switch to Blocks has a defined range of 0 to 10 to fill.
    ''' </summary>
    Public Sub StartProgressBar()
        ProgressBar.Minimum = 0
        ProgressBar.Maximum = 10
        ProgressBar.Value = 1
        ProgressBar.Step = 1
        ProgressBar.Style = ProgressBarStyle.Marquee
        ' Update repaints right away, so the bar change is drawn even if the caller keeps the UI
        ' thread busy immediately afterwards.
        Me.Update()
    End Sub

    Public Sub StopProgressBar()
        ProgressBar.Style = ProgressBarStyle.Blocks
        ' Setting Value to Maximum, which is 10 after StartProgressBar, leaves a completely filled
        ' bar once the marquee stops.
        ProgressBar.Value = ProgressBar.Maximum
        Me.Update()
    End Sub

    Public Sub StartWaitCursor()
        Cursor = Cursors.WaitCursor
        Me.Update()
    End Sub

    Public Sub StartAppStartingCursor()
        Cursor = Cursors.AppStarting
        Me.Update()
    End Sub

    ''' <summary>
    ''' This one method restores the default cursor after either StartWaitCursor or
    ''' StartAppStartingCursor.
    ''' </summary>
    Public Sub StopWaitCursor()
        Cursor = Cursors.Default
        Me.Update()
    End Sub

#End Region

#Region "OpenViewAllForms..."

    Private Sub Check_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsCheck.Click
        ' The parent is sized to the child plus the two strips; for example, a 600 by 400 child
        ' with a 25-high toolstrip and a 22-high status strip gives 600 by 447.
        Me.Size = New System.Drawing.Size(Check.Size.Width, Check.Size.Height + ToolStrip.Size.Height + StatusStrip.Size.Height)
        ' MdiParent is set before Show so the child opens inside this window rather than as a
        ' separate top-level form, and Maximized makes it fill the client area.
        Check.MdiParent = Me
        Check.BringToFront()
        Check.WindowState = FormWindowState.Maximized
        Check.Show()
        ' Focus goes to the scan button once the form is shown, so the first key press lands
        ' there.
        Check.btnSystemScan.Focus()
    End Sub

    Private Sub Install_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsInstall.Click
        Me.Size = New System.Drawing.Size(Install.Size.Width, Install.Size.Height + ToolStrip.Size.Height + StatusStrip.Size.Height)
        Install.MdiParent = Me
        Install.BringToFront()
        Install.WindowState = FormWindowState.Maximized
        Install.Show()
        Install.btnMasterRadioStart.Focus()
    End Sub

    ''' <summary>
    ''' This handler is bound to tsExplorePing yet shows the ExploreTiming form; handler names here
    ''' do not always match the form they open.
    ''' </summary>
    Private Sub ExplorePing_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsExplorePing.Click
        Me.Size = New System.Drawing.Size(ExploreTiming.Size.Width, ExploreTiming.Size.Height + ToolStrip.Size.Height + StatusStrip.Size.Height)
        ExploreTiming.MdiParent = Me
        ExploreTiming.BringToFront()
        ExploreTiming.WindowState = FormWindowState.Maximized
        ExploreTiming.Show()
    End Sub

    Private Sub ExploreStatistics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsExploreStatistics.Click
        Me.Size = New System.Drawing.Size(ExploreStatistics.Size.Width, ExploreStatistics.Size.Height + ToolStrip.Size.Height + StatusStrip.Size.Height)
        ExploreStatistics.MdiParent = Me
        ExploreStatistics.BringToFront()
        ExploreStatistics.WindowState = FormWindowState.Maximized
        ExploreStatistics.Show()
    End Sub

    Private Sub Program_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsProgram.Click
        Me.Size = New System.Drawing.Size(Program.Size.Width, Program.Size.Height + ToolStrip.Size.Height + StatusStrip.Size.Height)
        Program.MdiParent = Me
        Program.BringToFront()
        Program.WindowState = FormWindowState.Maximized
        Program.Show()
    End Sub

    Private Sub Repair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsRepair.Click
        Me.Size = New System.Drawing.Size(Repair.Size.Width, Repair.Size.Height + ToolStrip.Size.Height + StatusStrip.Size.Height)
        Repair.MdiParent = Me
        Repair.BringToFront()
        Repair.WindowState = FormWindowState.Maximized
        Repair.Show()
    End Sub

    Private Sub BuildConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBuildConfig.Click
        Me.Size = New System.Drawing.Size(BuildConfig.Size.Width, BuildConfig.Size.Height + ToolStrip.Size.Height + StatusStrip.Size.Height)
        BuildConfig.MdiParent = Me
        BuildConfig.BringToFront()
        BuildConfig.WindowState = FormWindowState.Maximized
        BuildConfig.Show()
    End Sub

    ''' <summary>
    ''' Bound to tsBuildProfile, this shows the BuildInputs form.
    ''' </summary>
    Private Sub BuildInputs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBuildProfile.Click
        Me.Size = New System.Drawing.Size(BuildInputs.Size.Width, BuildInputs.Size.Height + ToolStrip.Size.Height + StatusStrip.Size.Height)
        BuildInputs.MdiParent = Me
        BuildInputs.BringToFront()
        BuildInputs.WindowState = FormWindowState.Maximized
        BuildInputs.Show()
    End Sub

    Private Sub BuildTools_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsBuildTools.Click
        Me.Size = New System.Drawing.Size(BuildTools.Size.Width, BuildTools.Size.Height + ToolStrip.Size.Height + StatusStrip.Size.Height)
        BuildTools.MdiParent = Me
        BuildTools.BringToFront()
        BuildTools.WindowState = FormWindowState.Maximized
        BuildTools.Show()
    End Sub

    ''' <summary>
    ''' Log is shown as its own window rather than as an MDI child; hiding it keeps the same
    ''' instance alive, so Log.Add calls elsewhere keep accumulating text.
    ''' </summary>
    Private Sub LogShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsLogShow.Click
        Log.Show()
    End Sub

    Private Sub LogHide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsLogHide.Click
        Log.Hide()
    End Sub

    ''' <summary>
    ''' LayoutMdi arranges only the MDI children that are currently open.
    ''' </summary>
    Private Sub ViewTileVertical_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsViewTileVertical.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub ViewTileHorizontal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsViewTileHorizontal.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ViewTileCascade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsViewTileCascade.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    ''' <summary>
    ''' Sets About's Text from the same assembly fields that the Load banner writes, joined by line
    ''' breaks.
    ''' </summary>
    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsAbout.Click
        About.Text = My.Application.Info.CompanyName.ToString + vbCrLf + _
                     My.Application.Info.Description.ToString + vbCrLf + _
                     My.Application.Info.ProductName.ToString + " " + My.Application.Info.Version.ToString + vbCrLf + _
                     My.Application.Info.Copyright.ToString
    End Sub

#End Region

    Public Sub TUtil_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' KeyPreview lets key presses made while a child control has focus reach this handler as
        ' well.
        Me.KeyPreview = True
        ' Comparison binds tighter than And, so each test is a Boolean And of Shift, Alt and the
        ' key match; every detected combination is logged before the password prompt.
        If e.Shift And e.Alt And e.KeyCode = Keys.E Then
            Log.Add("Detected SHIFT+ALT+" + e.KeyCode.ToString + vbCrLf)
            If PasswordOK(e.KeyCode) Then
                tsExplore.Visible = True
            End If
        End If
        If e.Shift And e.Alt And e.KeyCode = Keys.P Then
            Log.Add("Detected SHIFT+ALT+" + e.KeyCode.ToString + vbCrLf)
            If PasswordOK(e.KeyCode) Then
                tsProgram.Visible = True
            End If
        End If
        ' Shift+Alt+T with the right password reveals every tab, matching what a Debug build shows
        ' at startup.
        If e.Shift And e.Alt And e.KeyCode = Keys.T Then
            Log.Add("Detected SHIFT+ALT+" + e.KeyCode.ToString + vbCrLf)
            If PasswordOK(e.KeyCode) Then
                tsCheck.Visible = True
                tsInstall.Visible = True
                tsExplore.Visible = True
                tsProgram.Visible = True
                tsRepair.Visible = True
                tsBuild.Visible = True
                tsLog.Visible = True
                tsView.Visible = True
                tsAbout.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The untyped keyCode is matched by its ToString name, so only "E", "P" and "T" can pass; the
    ''' Object result is a boxed Boolean that the If statements in TUtil_KeyDown use directly.
    ''' </summary>
    Private Function PasswordOK(ByVal keyCode) As Object
        Dim pass_e$ = "3xplore"
        Dim pass_p$ = "pr0gram"
        ' The T password is built from the application version, so it changes whenever the version
        ' number changes.
        Dim pass_t$ = My.Application.Info.Version.ToString + "tab$"
        ' The prompt appears before the key is checked, and the result of every attempt is logged
        ' with the key name, whether it passes or fails.
        Dim yourPass As String = InputBox(prompt:="Enter password", title:="Valmezo Advanced", defaultresponse:="******")
        Select Case keyCode.ToString
            Case "E"
                If yourPass = pass_e Then
                    Log.Add("Password for Mode " + keyCode.ToString + " Passed" + vbCrLf)
                    Return True
                Else
                    Log.Add("Password for Mode " + keyCode.ToString + " Failed" + vbCrLf)
                    Return False
                End If
            Case "P"
                If yourPass = pass_p Then
                    Log.Add("Password for Mode " + keyCode.ToString + " Passed" + vbCrLf)
                    Return True
                Else
                    Log.Add("Password for Mode " + keyCode.ToString + " Failed" + vbCrLf)
                    Return False
                End If
            Case "T"
                If yourPass = pass_t Then
                    Log.Add("Password for Mode " + keyCode.ToString + " Passed" + vbCrLf)
                    Return True
                Else
                    Log.Add("Password for Mode " + keyCode.ToString + " Failed" + vbCrLf)
                    Return False
                End If
            Case Else
                Return False
        End Select
    End Function

End Class
