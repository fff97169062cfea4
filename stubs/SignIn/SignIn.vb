' Stand-in for the product's sign-in and its hosts navigation tree, which fill the session that the folder page reads,
' and for the product's main page, which it answers with: the page in a frame, and the page's editor windows over it.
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

    ' The main page: the ReturnUrl in a frame that fills the window, and openMyRadWindow, which the page calls as
    ' top.openMyRadWindow(url, width, height) to show url in a window of that size over the frame until it is closed.
    Private Const MainPage As String = "<!DOCTYPE html>
<html><head><title>Main page</title>
<style>
html, body, #page { margin: 0; width: 100%; height: 100%; border: 0; display: block; }
.window { position: fixed; top: 40px; left: 50%; transform: translateX(-50%); background: #fff; border: 1px solid #888; }
.window a { display: block; text-align: right; padding: 4px 8px; }
.window iframe { display: block; border: 0; }
</style>
<script>
function openMyRadWindow(url, width, height) {
    var box = document.createElement('div'), close = document.createElement('a'), frame = document.createElement('iframe');
    box.className = 'window';
    close.href = '#';
    close.textContent = 'Close';
    close.onclick = function () { box.remove(); return false; };
    frame.src = url;
    frame.width = width;
    frame.height = height;
    box.append(close, frame);
    document.body.append(box);
}
</script></head>
<body><iframe id=""page"" src=""{ReturnUrl}""></iframe></body></html>"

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

        context.Response.Write(MainPage.Replace("{ReturnUrl}", HttpUtility.HtmlAttributeEncode(If(Request.QueryString("ReturnUrl"), "/hosts/folder.aspx"))))
    End Sub

End Class
