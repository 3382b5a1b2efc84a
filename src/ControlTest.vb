''' <summary>
''' Handles its own Load event with an empty handler, doing no setup.
''' </summary>
Public Class ControlTest


    Private Sub ControlTest_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
