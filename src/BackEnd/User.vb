Imports System.Web

Namespace Passwordstate

    Public Class User

        ' Stores the folder as the signed-in user's last opened node of the hosts navigation tree.
        Public Shared Sub UpdateLastHostsNavTreeNode(HostID As Object)
            Database.Execute("UPDATE Users SET LastHostsNavTreeNode = ? WHERE UserID = ?", HostID, HttpContext.Current.Session("UserID"))
        End Sub

    End Class

End Namespace
