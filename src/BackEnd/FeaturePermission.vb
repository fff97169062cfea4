Imports System.Web

Namespace Passwordstate

    Public Class FeaturePermission

        ' The features to which the signed-in user has access.
        Public Shared Function QueryAllFeaturesAccess() As DataTable
            Return Database.Query("SELECT Feature FROM FeatureAccess WHERE UserID = ?", HttpContext.Current.Session("UserID"))
        End Function

    End Class

End Namespace
