Namespace Passwordstate

    ' The external links held by host folders.
    Public Class ExternalLink

        ''' <summary>
        ''' Returns one row per link of the folder, ordered by Description. Its LinkID is the key
        ''' that DeleteExternalLink takes.
        ''' </summary>
        Public Shared Function QueryFolderExternalLinks(HostID As Object) As DataTable
            Return Database.Query("SELECT LinkID, URL, Description FROM ExternalLinks WHERE HostID = ? ORDER BY Description", HostID)
        End Function

        Public Shared Sub DeleteExternalLink(LinkID As Object)
            ' Deletes by LinkID alone and writes no audit row.
            Database.Execute("DELETE FROM ExternalLinks WHERE LinkID = ?", LinkID)
        End Sub

    End Class

End Namespace
