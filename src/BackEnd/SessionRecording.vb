Imports System.Web

Namespace Passwordstate

    Public Class SessionRecording

        ''' <summary>
        ''' Closes every recording of the signed-in user that is still InProgress = 1 and gives them
        ''' all the same EndTime. When none is open, nothing changes.
        ''' </summary>
        Public Shared Sub EndAllInProgressSessionRecordingsForUser()
            Database.Execute("UPDATE SessionRecordings SET InProgress = 0, EndTime = ? WHERE UserID = ? AND InProgress = 1",
                             DateTime.Now, HttpContext.Current.Session("UserID"))
        End Sub

    End Class

End Namespace
