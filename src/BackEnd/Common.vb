Imports System.IO
Imports System.Web

Namespace Passwordstate

    Public Class Common

        ' Sends a visitor with no signed-in user to the sign-in page, which returns to pagePath.
        Public Shared Sub QuerySessionStatus(pagePath As String)
            If HttpContext.Current.Session("UserID") Is Nothing OrElse HttpContext.Current.Session("UserID").ToString() = "" Then
                HttpContext.Current.Response.Redirect("/signin.aspx?ReturnUrl=" & HttpUtility.UrlEncode(pagePath), True)
            End If
        End Sub

        ' The site's styling for the page head, from the colour kept in the settings table.
        Public Shared Function ReturnCSSStyling() As String
            Dim dt As DataTable = Database.Query("SELECT BaseColor FROM SystemSettings")
            Dim BaseColor As String = dt.Rows(0)("BaseColor").ToString()
            dt.Dispose()
            Return "<style type=""text/css"">.BaseColor { background-color: " & BaseColor & " !important; color: #FFFFFF !important; }</style>"
        End Function

        Public Shared Sub AddDebugInfoData(Category As String, Message As String, Level As String)
            Database.Execute("INSERT INTO DebugInfo (Category, Message, Level, UserID, Logged) VALUES (?, ?, ?, ?, ?)",
                             Category, Message, Level, HttpContext.Current.Session("UserID"), DateTime.Now)
        End Sub

        Public Shared Function CheckIfHTMLTypeFile(FileName As String) As Boolean
            Select Case Path.GetExtension(FileName).ToLowerInvariant()
                Case ".htm", ".html", ".xhtml", ".shtml"
                    Return True
            End Select
            Return False
        End Function

        ' The icon for the file's extension, e.g. /images/filetypes/pdf.png, or the generic one.
        Public Shared Function ReturnFileTypeImage(FileName As String) As String
            Dim Extension As String = Path.GetExtension(FileName).TrimStart("."c).ToLowerInvariant()
            If Extension = "" Then
                Extension = "generic"
            End If
            Return "/images/filetypes/" & Extension & ".png"
        End Function

    End Class

End Namespace
