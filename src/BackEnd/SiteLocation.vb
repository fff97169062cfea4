Namespace Passwordstate

    Public Class SiteLocation

        ' The site locations whose SiteID is in SiteIDs; an empty ID in the list means all of them.
        Public Shared Function QuerySiteLocations(SiteIDs As String()) As DataTable
            Dim dt As DataTable = Database.Query("SELECT SiteID, SiteLocation FROM SiteLocations ORDER BY SiteLocation")
            If Not SiteIDs.Contains("") Then
                For Each drow As DataRow In dt.Select()
                    If Not SiteIDs.Contains(drow("SiteID").ToString()) Then
                        dt.Rows.Remove(drow)
                    End If
                Next
            End If
            Return dt
        End Function

    End Class

End Namespace
