Imports System.Threading
Imports TUtil.My

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

<CollectionDefinition("App")>
Public Class AppCollection
    Implements ICollectionFixture(Of AppFixture)
End Class

''' <summary>
''' Closes the program when the last test is done, as a user closes the main window.
''' </summary>
Public Class AppFixture
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        App.Close()
    End Sub
End Class

''' <summary>
''' Runs the program once per test run, through its own entry point (the application's Startup
''' event, the Startup form, then the main window with the Check screen), on a UI thread of its own.
''' Tests act on its screens through Ui, which runs on that thread.
''' </summary>
Friend Module App

    Private mainWindow As Form
    Private uiThread As Thread
    ' Texts of the message boxes that CloseDialogs has closed.
    Public ReadOnly Messages As New List(Of String)

    Public ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    Public Sub Start()
        If mainWindow IsNot Nothing Then Return
        ' The program reads its settings from TUtil.exe.config (which stubs/site points at the
        ' device stand-ins); under the test runner another file is in effect, so they are loaded.
        Dim exe As String = GetType(Global.TUtil.TUtil).Assembly.Location
        For Each setting In XDocument.Load(exe & ".config")...<setting>
            MySettings.Default(setting.@name) = setting.<value>.Value
        Next
        ' The factory files go into the program's config folder, as stubs/site does for TUtil.exe;
        ' this process names that folder after the test runner.
        For Each factory In Directory.GetFiles(Path.Combine(Path.GetDirectoryName(exe), "../../../../src/config"), "*.tcfg")
            Dim target As String = System.Windows.Forms.Application.UserAppDataPath & "\config\" & Path.GetFileName(factory)
            If Not File.Exists(target) Then File.Copy(factory, target)
        Next
        uiThread = New Thread(Sub() GetType(Global.TUtil.TUtil).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}}))
        uiThread.SetApartmentState(ApartmentState.STA)
        uiThread.IsBackground = True
        uiThread.Start()
        Dim until As DateTime = Now.AddSeconds(60)
        Do
            Thread.Sleep(200)
            mainWindow = System.Windows.Forms.Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) TypeOf f Is Global.TUtil.TUtil AndAlso f.Visible)
        Loop While mainWindow Is Nothing AndAlso Now < until
        If mainWindow Is Nothing Then Throw New TimeoutException("the main window did not open")
        ' The window is visible before its Load has run; the Check screen opens at the end of it.
        Do Until Ui(Function() MyProject.Forms.m_Check IsNot Nothing AndAlso MyProject.Forms.m_Check.Visible) OrElse Now > until
            Thread.Sleep(200)
        Loop
    End Sub

    Public Sub Close()
        If mainWindow Is Nothing Then Return
        mainWindow.BeginInvoke(New Action(AddressOf mainWindow.Close))
        uiThread.Join(30000)
    End Sub

    ''' <summary>
    ''' Runs action on the program's UI thread, closing every message box it raises (their texts go
    ''' to Messages), and returns what it returns.
    ''' </summary>
    Public Function Ui(Of T)(ByVal action As Func(Of T)) As T
        If mainWindow Is Nothing Then Start()
        Dim busy As Boolean = True
        Dim watcher As New Thread(Sub()
                                      While Volatile.Read(busy)
                                          Thread.Sleep(300)
                                          Try
                                              mainWindow.BeginInvoke(New Action(AddressOf CloseDialogs))
                                          Catch ex As Exception
                                          End Try
                                      End While
                                  End Sub)
        watcher.IsBackground = True
        watcher.Start()
        Try
            Return CType(mainWindow.Invoke(action), T)
        Finally
            Volatile.Write(busy, False)
        End Try
    End Function

    Public Sub Ui(ByVal action As Action)
        Ui(Function()
               action()
               Return True
           End Function)
    End Sub

    ''' <summary>
    ''' Takes a device off the site's network (or back on), as if it were switched off.
    ''' </summary>
    Public Sub Power(ByVal ip As String, ByVal onSite As Boolean)
        Process.Start("ip", "addr " & If(onSite, "add ", "del ") & ip & "/32 dev lo").WaitForExit()
    End Sub

    ''' <summary>
    ''' Waits until a device that restarts (reset, reboot) is back on the network.
    ''' </summary>
    Public Sub AwaitRestart(ByVal ip As String)
        Dim until As DateTime = Now.AddSeconds(20)
        Do Until Global.TUtil.Util.Ping(ip) OrElse Now > until
            Thread.Sleep(500)
        Loop
    End Sub

    ''' <summary>
    ''' A value of a device stand-in's state file (stubs/site keeps them under SITE_DIR).
    ''' </summary>
    Public Function DeviceState(ByVal device As String, ByVal file As String, Optional ByVal key As String = Nothing) As String
        Dim text As String = IO.File.ReadAllText(DevicePath(device, file))
        If key Is Nothing Then Return text.Trim()
        Return text.Split(ControlChars.Lf).First(Function(l) l.StartsWith(key & "=")).Substring(key.Length + 1).Trim()
    End Function

    Public Function DevicePath(ByVal device As String, ByVal file As String) As String
        Return Path.Combine(Environment.GetEnvironmentVariable("SITE_DIR"), device, file)
    End Function

    ''' <summary>
    ''' The cfg&lt;MAC&gt; file an adapter stand-in fetched at its last restart.
    ''' </summary>
    Public Function FetchedConfig(ByVal tel As String) As String
        Return DevicePath(tel, "cfg" & DeviceState(tel, "mac").Replace(":", ""))
    End Function

    Public ReadOnly Property Settings As MySettings
        Get
            If mainWindow Is Nothing Then Start()
            Return MySettings.Default
        End Get
    End Property

    Private Sub CloseDialogs()
        For Each f As Form In System.Windows.Forms.Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f IsNot mainWindow Then
                SyncLock Messages
                    ' Mono's message box draws its text itself and keeps it in msgbox_text.
                    Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    Messages.Add(If(text Is Nothing, "", CStr(text.GetValue(f))) & " " & f.Text)
                End SyncLock
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>
    ''' The log text written while action ran.
    ''' </summary>
    Public Function Logged(ByVal action As Action) As String
        Dim before As Integer = Ui(Function() Forms.Log.RichTextBox1.TextLength)
        Ui(action)
        Return Ui(Function() Forms.Log.RichTextBox1.Text.Substring(before))
    End Function

End Module
