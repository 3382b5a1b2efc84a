' Checks whether the current Windows user is in the built-in Administrators role, logs the answer,
' and shows it in a text box when the button is clicked.
Imports System.Security
Imports System.Security.Principal

Public Class Sys

#Region "Locals"
#End Region

#Region "Procs"

    Public Function AppRunningAsAdmin() As Boolean
        Dim id As WindowsIdentity = WindowsIdentity.GetCurrent
        Dim p As New WindowsPrincipal(id)
        ' IsInRole reflects the process token, so under UAC a run that is not elevated reports NOT
        ' Admin even for an administrator account.
        If p.IsInRole(WindowsBuiltInRole.Administrator) = True Then
            Log.Add("Application is being run as Administrator" & vbCrLf)
            Return True
        Else
            Log.Add("Application is NOT being run as Administrator" & vbCrLf)
            Return False
        End If
    End Function


    Private Sub Admin_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If AppRunningAsAdmin() Then   'must be run as administrator
            TextBox1.Text = "Admin"
        Else
            TextBox1.Text = "NOT Admin"
        End If
    End Sub
#End Region

End Class
