Imports System.Web

Namespace Passwordstate

    ' Host folders: their properties, permissions and the hosts they hold.
    Public Class Host

        Public Shared Function QueryHostFolderPermissionsForUser(HostID As Object, UserID As Object) As Boolean
            ' True when at least one HostFolderPermissions row links this user to the folder; only
            ' the presence of a row is checked.
            Return Database.Query("SELECT HostID FROM HostFolderPermissions WHERE HostID = ? AND UserID = ?", HostID, UserID).Rows.Count > 0
        End Function

        Public Shared Function QueryHostFolderProperties(HostID As Object) As DataTable
            ' Gives an empty table for an unknown HostID.
            Return Database.Query("SELECT HostName, Description, SiteID, PropagatePermissions, HostsFilter, HostNameMatch, TagMatch, HostType, " &
                                  "OperatingSystem, DatabaseServerType, Guide FROM HostFolders WHERE HostID = ?", HostID)
        End Function

        Public Shared Sub RemoveAllHostsFromFolder(HostID As Object)
            ' Removes only the folder's host memberships; the folder, its documents, links and
            ' permissions stay.
            Database.Execute("DELETE FROM HostFolderMembers WHERE HostID = ?", HostID)
        End Sub

        ' Deletes the folder with its documents, links, host memberships and permissions.
        Public Shared Sub DeleteHostFolder(HostID As Object, HostName As Object)
            ' HostFolders comes last, after its child tables. Each DELETE is a separate Execute
            ' with its own connection and no shared transaction, so an exception partway stops the
            ' loop with the earlier tables already cleared and no audit row written.
            For Each TableName As String In {"Documents", "ExternalLinks", "HostFolderMembers", "HostFolderPermissions", "HostFolders"}
                ' Table names can't be bound as parameters, so each name from the fixed list is
                ' joined into the SQL text, while HostID is bound.
                Database.Execute("DELETE FROM " & TableName & " WHERE HostID = ?", HostID)
            Next
            ' HostName comes from the caller, because the HostFolders row is already gone when the
            ' message is built.
            Audit.AddHostAuditing("Folder Deleted", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") deleted the Host Folder '" & HostName & "'.", 0, 0, HostID)
        End Sub

    End Class

End Namespace
