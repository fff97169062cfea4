' Stand-in for the product's sign-in and its hosts navigation tree, which fill the session that the folder page reads.
' GET /signin.aspx?UserID=n&HostID=m[&ReturnUrl=...][&session key=value...]
Imports System.Web
Imports System.Web.SessionState
Imports Passwordstate

Public Class SignIn
    Implements IHttpHandler, IRequiresSessionState

    ' The session keys that the page reads, with a plain install's defaults.
    Private Shared ReadOnly Defaults As New Dictionary(Of String, String) From {
        {"ScreenResolution", "1920x1080"}, {"ViewAccessRequests", "False"}, {"PassiveNode", "False"},
        {"HostsLoadOnDemand", "False"}, {"ImpersonatingUser", ""}, {"AllowDocuments", "True"},
        {"RecordSessions", "False"}, {"HostsTabPermissions", "True"}, {"UserCultureInfo", ""},
        {"CultureInfo", "en-US"}, {"ShowPasswordListIDs", "False"}}

    Public ReadOnly Property IsReusable As Boolean Implements IHttpHandler.IsReusable
        Get
            Return True
        End Get
    End Property

    Public Sub ProcessRequest(context As HttpContext) Implements IHttpHandler.ProcessRequest
        Dim Request As HttpRequest = context.Request
        Dim dt As DataTable = Database.Query("SELECT UserID, FirstName, Surname FROM Users WHERE UserID = ?", Request.QueryString("UserID"))

        If dt.Rows.Count = 0 Then
            context.Response.StatusCode = 403
            context.Response.Write("Unknown user: sign in with /signin.aspx?UserID=n&HostID=m")
            Return
        End If

        context.Session("UserID") = dt.Rows(0)("UserID").ToString()
        context.Session("FirstName") = dt.Rows(0)("FirstName").ToString()
        context.Session("Surname") = dt.Rows(0)("Surname").ToString()
        context.Session("HostID") = Request.QueryString("HostID")
        For Each setting As KeyValuePair(Of String, String) In Defaults
            context.Session(setting.Key) = If(Request.QueryString(setting.Key), setting.Value)
        Next
        context.Session("RemoteSiteLicensesExpired") = "True"
        context.Session("SiteURL") = Request.Url.GetLeftPart(UriPartial.Authority)

        context.Response.Redirect(If(Request.QueryString("ReturnUrl"), "/hosts/folder.aspx"), False)
    End Sub

End Class
