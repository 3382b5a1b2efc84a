''' <summary>
''' Shown while the program starts: its name and version, and the start check. TUtil_Load reads
''' Successful and closes this form; when the check fails the main window closes and the program
''' ends.
''' </summary>
Public Class Startup

    Public Successful As Boolean

    Private Sub Startup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblProduct.Text = My.Application.Info.ProductName & " " & My.Application.Info.Version.ToString
        lblStatus.Text = "Starting ..."
    End Sub

    ''' <summary>
    ''' netsh and the ARP steps need administrator rights, so the program only goes on when it runs
    ''' as administrator.
    ''' </summary>
    Public Sub CheckStart()
        Successful = Sys.AppRunningAsAdmin()
        If Successful Then
            lblStatus.Text = "Starting ... done"
        Else
            lblStatus.Text = "Not run as administrator"
            MsgBox(My.Application.Info.ProductName & " must be run as administrator: it changes the network settings and the ARP cache.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, My.Application.Info.Title)
        End If
        Me.Update()
    End Sub

End Class
