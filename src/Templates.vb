' Serves as a pattern for new procedures: log the entry, do the work inside Try, log errors with
' the stack trace, and log the exit in Finally. The sample throws on purpose, so its button shows
' the log window and runs the error path.
Imports System.Diagnostics
Imports System.Reflection
Imports System.Net.NetworkInformation


Public Class Templates

#Region "Locals"
#End Region

#Region "Procs"

  ''' <summary>
  ''' With no As clause the function returns Object.
  ''' </summary>
  Public Function TEMPLATE()
        ' *********************************************************************************************
        ' *																															*
        ' *	Begin Procedure ::	Template						                                            *
        ' *	Arguments	    ::	NOTHING                                                                 * 
        ' *																																													*
        ' *	Purpose     ::	Template for new procedures  							*
        ' *	Calls To    ::                                                                              *
        ' *	Date        ::	   				                                                            *
        ' *																														*
        ' *********************************************************************************************
        Dim sMsg As String = String.Empty
        Log.Add("> " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        Try
            ' Throwing straight away means the catch path always runs and the function always
            ' returns 0.
            Throw New ApplicationException("Exception Occured")
        Catch ex As Exception
            Log.Add("ERROR " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
            Log.Add(ex.StackTrace & vbCrLf)
            Return 0
        Finally
            ' Finally still runs after Return 0, so the "<" line is logged after the error lines.
            Log.Add("< " & System.Reflection.MethodBase.GetCurrentMethod().Name.ToString & vbCrLf)
        End Try
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The log window is opened before TEMPLATE writes its lines.
        Log.Show()
        TEMPLATE()
    End Sub
#End Region
End Class
