Imports Mono.Data.Sqlite

' Starts the page's host the way run.sh does (run.sh itself, on a free port), in an application root of its
' own whose database holds the schema and only the tests' own rows.
Public Class PageHost
    Implements IDisposable

    Public ReadOnly BaseUrl As String
    ''' <summary>
    ''' A fresh temporary application root for each PageHost, named with a GUID so separate runs
    ''' don't share files. Dispose deletes it.
    ''' </summary>
    Private ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "folder-tests-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Runner As Process
    ''' <summary>
    ''' Interlocked.Increment returns the new value, so the first folder gets HostID 101.
    ''' </summary>
    Private NextHostID As Integer = 100

    Public Sub New()
        Dim Repo As String = AppDomain.CurrentDomain.BaseDirectory
        ' Walks up from the test binaries' directory until a directory holds run.sh. TrimEnd
        ' removes a trailing "/" so GetDirectoryName returns the parent rather than the same
        ' directory.
        While Not File.Exists(Path.Combine(Repo, "run.sh"))
            Repo = Path.GetDirectoryName(Repo.TrimEnd("/"c))
        End While
        ' Only the top-level files of src/bin and src/App_JScript are copied; subfolders are not.
        For Each Folder As String In {"bin", "App_JScript"}
            Directory.CreateDirectory(Path.Combine(Root, Folder))
            For Each FileName As String In Directory.GetFiles(Path.Combine(Repo, "src", Folder))
                File.Copy(FileName, Path.Combine(Root, Folder, Path.GetFileName(FileName)))
            Next
        Next
        File.Copy(Path.Combine(Repo, "src", "web.config"), Path.Combine(Root, "web.config"))
        Directory.CreateDirectory(Path.Combine(Root, "App_Data"))
        ' The first Sql call opens App_Data/folder.db, which SQLite creates, and applies the
        ' schema to it.
        Sql(File.ReadAllText(Path.Combine(Repo, "src", "App_Data", "schema.sql")))
        ' User 1 gets both feature rights and user 2 none. RuleTests relies on this split to see
        ' buttons and menu items disabled for user 2.
        Sql("INSERT INTO Users (UserID, FirstName, Surname) VALUES (1, 'Tess', 'Tester'), (2, 'Nora', 'Nofeatures')")
        Sql("INSERT INTO FeatureAccess (UserID, Feature) VALUES (1, 'Host Document and External Link Permissions'), (1, 'Hosts Folder Permissions')")
        Sql("INSERT INTO SystemSettings (BaseColor) VALUES ('#123456')")
        ' Site 3 is the only named site. NewFolder's default SiteID 0 shows as "Internal", and
        ' SiteID 3 is used for the expired-licence case.
        Sql("INSERT INTO SiteLocations (SiteID, SiteLocation) VALUES (3, 'Remote Office')")

        ' Port 0 lets the OS choose a free port. The listener is stopped straight away so the port
        ' is released for run.sh to bind.
        Dim Listener As New Sockets.TcpListener(IPAddress.Loopback, 0)
        Listener.Start()
        Dim Port As Integer = CType(Listener.LocalEndpoint, IPEndPoint).Port
        Listener.Stop()
        BaseUrl = "http://127.0.0.1:" & Port
        Dim Start As New ProcessStartInfo("bash", "run.sh") With {.WorkingDirectory = Repo, .UseShellExecute = False}
        Start.EnvironmentVariables("PORT") = Port.ToString()
        Start.EnvironmentVariables("APP_ROOT") = Root
        Runner = Process.Start(Start)
        Using Client As New HttpClient()
            ' Polls every 500 ms, up to 120 times (about 60 s). Any status but 502 Bad Gateway
            ' ends the wait. A refused connection surfaces from .Result as an AggregateException
            ' and is ignored. If the host never answers, the constructor still returns.
            For Attempt As Integer = 1 To 120
                Try
                    If Client.GetAsync(BaseUrl & "/hosts/folder.aspx").Result.StatusCode <> HttpStatusCode.BadGateway Then Exit For
                Catch ex As AggregateException
                End Try
                Threading.Thread.Sleep(500)
            Next
        End Using
    End Sub

    ' Runs SQL with values bound in order to its ? placeholders; returns the first column of the first row.
    Public Function Sql(Text As String, ParamArray Values() As Object) As Object
        ' Opens a new connection for each call, so every statement sees what earlier calls
        ' committed.
        Using Connection As New SqliteConnection("Data Source=" & Path.Combine(Root, "App_Data", "folder.db"))
            Connection.Open()
            Using Command As SqliteCommand = Connection.CreateCommand()
                Command.CommandText = Text
                For Each Value As Object In Values
                    ' The parameters carry no names, so they bind by position: the first value to
                    ' the first "?", and so on.
                    Command.Parameters.Add(New SqliteParameter() With {.Value = Value})
                Next
                ' Gives null for a statement with no result rows. The tests compare counts with
                ' Long literals such as 0L.
                Return Command.ExecuteScalar()
            End Using
        End Using
    End Function

    ' A new folder that users 1 and 2 may open; returns its HostID.
    Public Function NewFolder(Optional SiteID As Integer = 0, Optional HostsFilter As Boolean = False, Optional Guide As String = "") As Integer
        Dim HostID As Integer = Threading.Interlocked.Increment(NextHostID)
        Sql("INSERT INTO HostFolders (HostID, HostName, Description, SiteID, PropagatePermissions, HostsFilter, HostNameMatch, TagMatch, HostType, OperatingSystem, DatabaseServerType, Guide) " &
            "VALUES (?, ?, 'Folder description', ?, 1, ?, 'web', 'production', 'Server', 'Linux,Windows', 'MySQL,Oracle', ?)",
            HostID, "Folder " & HostID, SiteID, HostsFilter, Guide)
        ' Both users get a permission row, so either can open the folder. RuleTests deletes these
        ' rows to get the insufficient-permissions redirect.
        Sql("INSERT INTO HostFolderPermissions (HostID, UserID) VALUES (?, 1), (?, 2)", HostID, HostID)
        Return HostID
    End Function

    Public Function AddDocument(HostID As Integer, Name As String, Optional Content As String = "Some content", Optional Modified As String = "2024-03-05 10:00:00") As Long
        Sql("INSERT INTO Documents (HostID, DocumentName, DocumentDescription, DocumentContent, Modified, ModifiedBy, FileSize) VALUES (?, ?, 'A document', ?, ?, 'Tess Tester', '1 KB')",
            HostID, Name, Content, DateTime.Parse(Modified))
        ' Returns the highest DocumentID in the table as the new document's ID.
        Return CLng(Sql("SELECT MAX(DocumentID) FROM Documents"))
    End Function

    Public Sub AddLink(HostID As Integer, URL As String)
        Sql("INSERT INTO ExternalLinks (HostID, URL, Description) VALUES (?, ?, 'A link')", HostID, URL)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Sends SIGTERM to the bash process running run.sh and waits for kill itself to finish. It
        ' then waits up to 20 s for the runner to exit before deleting the root.
        Process.Start("kill", "-TERM " & Runner.Id).WaitForExit()
        Runner.WaitForExit(20000)
        Directory.Delete(Root, True)
    End Sub

End Class

''' <summary>
''' Binds the name "Page" to one PageHost. xUnit creates it before the first test of JobTests or
''' RuleTests and disposes it after the last.
''' </summary>
<CollectionDefinition("Page")>
Public Class PageCollection
    Implements ICollectionFixture(Of PageHost)
End Class

' A browser's side of the page: it keeps the session's cookie, follows no redirect, and posts the form back
' with its hidden fields, as __doPostBack does.
Public Class Browser

    Private ReadOnly Host As PageHost
    Private ReadOnly Client As HttpClient
    Public Html As String

    Public Sub New(Host As PageHost, UserID As Integer, HostID As Integer, Optional Settings As String = "")
        Me.Host = Host
        ' Redirects are not followed so tests can read Location headers. The cookie container
        ' carries the session cookie from sign-in to later requests.
        Client = New HttpClient(New HttpClientHandler() With {.CookieContainer = New CookieContainer(), .AllowAutoRedirect = False})
        ' Sign-in puts the user and folder into the session. Settings is appended to the query
        ' unchanged, so it must start with "&", e.g. "&UserCultureInfo=en-GB".
        [Get]("/signin.aspx?UserID=" & UserID & "&HostID=" & HostID & Settings)
    End Sub

    Public Function [Get](PathAndQuery As String) As HttpResponseMessage
        Dim Response As HttpResponseMessage = Client.GetAsync(Host.BaseUrl & PathAndQuery).Result
        Html = Response.Content.ReadAsStringAsync().Result
        Return Response
    End Function

    Public Function Open() As String
        [Get]("/hosts/folder.aspx")
        Return Html
    End Function

    Public Function PostBack(Target As String, Optional Argument As String = "", Optional Field As String = Nothing, Optional Value As String = Nothing) As HttpResponseMessage
        Dim Fields As New Dictionary(Of String, String)
        ' Collects every hidden input from the last response, such as view state and event
        ' validation, by regex. The name and value must be double-quoted; an input with no value
        ' attribute is sent as "". Values are HTML-decoded because the form would send the decoded
        ' text.
        For Each Input As Match In Regex.Matches(Html, "<input[^>]*type=""hidden""[^>]*>")
            Dim Name As String = Regex.Match(Input.Value, "name=""([^""]*)""").Groups(1).Value
            Fields(Name) = Web.HttpUtility.HtmlDecode(Regex.Match(Input.Value, "value=""([^""]*)""").Groups(1).Value)
        Next
        ' The target and argument are what __doPostBack would set, e.g. "RadGrid1$i0$RadMenu1" and
        ' "0:1". Field then adds or overrides one form field, such as the combo box's selected
        ' value.
        Fields("__EVENTTARGET") = Target
        Fields("__EVENTARGUMENT") = Argument
        If Field IsNot Nothing Then Fields(Field) = Value
        ' Always posts to folder.aspx, whatever page the last response came from.
        Dim Response As HttpResponseMessage = Client.PostAsync(Host.BaseUrl & "/hosts/folder.aspx", New FormUrlEncodedContent(Fields)).Result
        Html = Response.Content.ReadAsStringAsync().Result
        Return Response
    End Function

    ' The number of document rows shown (each has its action menu).
    Public Function DocumentRows() As Integer
        ' Counts elements with ids like RadGrid1_i3_RadMenu1. Each document row renders one such
        ' menu, while link rows use RadGrid2 and don't match.
        Return Regex.Matches(Html, "id=""RadGrid1_i\d+_RadMenu1""").Count
    End Function

End Class
