Imports System.Web
Imports Telerik.Web.UI

Namespace Passwordstate

    ' A grid's setting for a user and screen resolution: "0" shows all records, n pages them n at a time.
    Public Class GridSetting

        Public Shared Sub LoadGridSettings(GridName As String, ScreenResolution As Object, Grid As RadGrid)
            ' The setting is kept per user, grid name and screen resolution. With no stored row,
            ' the grid keeps the paging it already has.
            Dim dt As DataTable = Database.Query("SELECT Setting FROM GridSettings WHERE UserID = ? AND GridName = ? AND ScreenResolution = ?",
                                                 HttpContext.Current.Session("UserID"), GridName, ScreenResolution)
            For Each drow As DataRow In dt.Rows
                ' "0" turns paging off, and any other value becomes the page size, e.g. "25" gives
                ' pages of 25 rows. A value that is not numeric makes CInt throw. If several rows
                ' matched, the last one would win.
                If drow("Setting").ToString() = "0" Then
                    Grid.AllowPaging = False
                Else
                    Grid.AllowPaging = True
                    Grid.PageSize = CInt(drow("Setting"))
                End If
            Next
            dt.Dispose()
        End Sub

        Public Shared Sub SaveGridSettings(GridName As String, ScreenResolution As Object, Grid As RadGrid, Setting As String)
            ' INSERT OR REPLACE overwrites a row only when a unique or primary key of GridSettings
            ' clashes, so there is one row per user, grid and resolution only if the table has
            ' such a key.
            Database.Execute("INSERT OR REPLACE INTO GridSettings (UserID, GridName, ScreenResolution, Setting) VALUES (?, ?, ?, ?)",
                             HttpContext.Current.Session("UserID"), GridName, ScreenResolution, Setting)
        End Sub

    End Class

End Namespace
