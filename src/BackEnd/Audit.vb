Imports System.Web

Namespace Passwordstate

    Public Class Audit

        ' Stores a host audit record, with the signed-in user and the time.
        Public Shared Sub AddHostAuditing(Activity As String, Description As String, ReferenceID1 As Integer, ReferenceID2 As Integer, HostID As Object)
            Database.Execute("INSERT INTO HostAuditing (Activity, Description, ReferenceID1, ReferenceID2, HostID, UserID, AuditDate) VALUES (?, ?, ?, ?, ?, ?, ?)",
                             Activity, Description, ReferenceID1, ReferenceID2, HostID, HttpContext.Current.Session("UserID"), DateTime.Now)
        End Sub

    End Class

End Namespace
