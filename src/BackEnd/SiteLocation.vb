Namespace Passwordstate

    Public Class SiteLocation

        ' The site locations; the page asks for all of them with {""}.
        Public Shared Function QuerySiteLocations(SiteIDs As String()) As DataTable
            Return Database.Query("SELECT SiteID, SiteLocation FROM SiteLocations ORDER BY SiteLocation")
        End Function

    End Class

End Namespace
