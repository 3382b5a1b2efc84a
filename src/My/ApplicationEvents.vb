Namespace My

    ' The application's events: Startup shows the Startup form and runs its check before the main
    ' window loads; TUtil_Load reads the result and closes the form.
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Global.TUtil.Startup.Show()
            Global.TUtil.Startup.Update()
            Global.TUtil.Startup.CheckStart()
        End Sub

    End Class

End Namespace
