' One test a job of the page, through the running page as a browser uses it.
<Collection("Page")>
Public Class JobTests

    ''' <summary>
    ''' xUnit builds one PageHost for the whole "Page" collection, so these tests share one server
    ''' and one database. That is why each test makes its own folder with NewFolder and asserts only
    ''' on rows under that HostID.
    ''' </summary>
    Private ReadOnly Host As PageHost

    Public Sub New(Host As PageHost)
        Me.Host = Host
    End Sub

    <Fact>
    Public Sub OpenFolderShowsItsPropertiesSanitizedGuideAndStyling()
        ' The Guide mixes allowed markup with a script block. The test expects the paragraph and
        ' bold tags to survive and the script, including its text, to be removed.
        Dim HostID As Integer = Host.NewFolder(HostsFilter:=True, Guide:="<p>Patch on <b>Sundays</b></p><script>stealCookies()</script>")
        Dim Html As String = New Browser(Host, 1, HostID).Open()

        Assert.Contains("<span id=""TitleLabel"" class=""homePageTitle"">Folder - Folder " & HostID & "</span>", Html)
        Assert.Contains("<span id=""HostName"">Folder " & HostID & "</span>", Html)
        Assert.Contains("<span id=""Description"">(Folder description)</span>", Html)
        ' PageHost picks a free port at startup, so the permalink is matched with \d+ for the port
        ' rather than a fixed value.
        Assert.Matches("<span id=""Permalink"">http://127\.0\.0\.1:\d+/hfid=" & HostID & "</span>", Html)
        Assert.Contains("<span id=""SiteLocation"">Internal</span>", Html)
        ' NewFolder stores PropagatePermissions = 1, which selects this sentence. RuleTests sets
        ' it to 0 to get the manual-management text.
        Assert.Contains("This Folder is propagating permissions down to all nested Folders.", Html)
        Assert.Contains("<span id=""HostNameMatch"">web</span>", Html)
        ' NewFolder stores 'Linux,Windows' and 'MySQL,Oracle' without spaces; the page is expected
        ' to show them with ", " between the values.
        Assert.Contains("<span id=""OperatingSystem"">Linux, Windows</span>", Html)
        Assert.Contains("<span id=""DatabaseServer"">MySQL, Oracle</span>", Html)
        Assert.Contains("<p>Patch on <b>Sundays</b></p>", Html)
        Assert.DoesNotContain("stealCookies", Html)
        ' The colour comes from the single SystemSettings row that PageHost inserts.
        Assert.Contains(".BaseColor { background-color: #123456", Html)
        ' Opening the folder records it as user 1's last navigation tree node. Sql gives back the
        ' SQLite integer as a Long, so HostID is widened with CLng for Assert.Equal to match.
        Assert.Equal(CLng(HostID), Host.Sql("SELECT LastHostsNavTreeNode FROM Users WHERE UserID = 1"))
    End Sub

    <Fact>
    Public Sub DocumentsGridShowsThisFoldersDocumentsWithTheUsersShortDate()
        Dim HostID As Integer = Host.NewFolder()
        Host.AddDocument(HostID, "runbook.txt", Modified:="2024-03-05 10:00:00")
        ' A document in a second, new folder checks that the grid filters by HostID.
        Host.AddDocument(Host.NewFolder(), "elsewhere.txt")
        Dim Html As String = New Browser(Host, 1, HostID, "&UserCultureInfo=en-GB").Open()

        Assert.Contains("runbook.txt", Html)
        ' Modified 2024-03-05 under en-GB prints day first as 05/03/2024. A month-first culture
        ' would give 03/05/2024, so this checks the session culture is used.
        Assert.Contains("05/03/2024", Html)
        Assert.DoesNotContain("elsewhere.txt", Html)
    End Sub

    <Fact>
    Public Sub ExternalLinksGridShowsThisFoldersLinks()
        Dim HostID As Integer = Host.NewFolder()
        Host.AddLink(HostID, "https://status.test/mine")
        Host.AddLink(Host.NewFolder(), "https://status.test/other")
        Dim Html As String = New Browser(Host, 1, HostID).Open()

        Assert.Contains("https://status.test/mine", Html)
        Assert.DoesNotContain("https://status.test/other", Html)
    End Sub

    <Fact>
    Public Sub OpeningADocumentShowsItInANewTab()
        Dim HostID As Integer = Host.NewFolder()
        Dim DocumentID As Long = Host.AddDocument(HostID, "notes.txt", "The notes themselves")
        Dim Page As New Browser(Host, 1, HostID)
        ' Each grid row carries the document's ID followed by "¿" in its hiddenValues attribute.
        ' The postback below sends that same string in hiddenDocumentProperties.
        Assert.Contains("hiddenValues=""" & DocumentID & "¿""", Page.Open())

        ' Opening only emits client script that opens a new tab. The browser would then post
        ' DownloadDocumentButton, which answers with the raw content, so Page.Html becomes the
        ' file's body.
        Page.PostBack("OpenDocumentButton", Field:="hiddenDocumentProperties", Value:=DocumentID & "¿")
        Assert.Contains("openInNewTab();", Page.Html)
        Page.PostBack("DownloadDocumentButton")
        Assert.Equal("The notes themselves", Page.Html)
    End Sub

    <Fact>
    Public Sub DownloadingAnHtmlDocumentSendsItSanitizedAndAudits()
        Dim HostID As Integer = Host.NewFolder()
        Host.AddDocument(HostID, "layout.html", "<h1>Layout</h1><script>stealCookies()</script>")
        Dim Page As New Browser(Host, 1, HostID)
        Page.Open()

        ' The target is the first row's menu UniqueID. By the stub's index paths, "0:1" is the
        ' root item's second child, Download Document; the other tests use 0:0 Delete, 0:2 Edit
        ' Properties and 0:3 Upload.
        Page.PostBack("RadGrid1$i0$RadMenu1", "0:1")
        Assert.Contains("initiateDownloadDocument();", Page.Html)
        Dim Response As HttpResponseMessage = Page.PostBack("DownloadDocumentButton")
        ' The download is sent as an attachment under the document's name. Its HTML body must come
        ' back with the script removed, and a 'Document Viewed' audit row must be written.
        Assert.Equal("attachment; filename=""layout.html""", Response.Content.Headers.GetValues("Content-Disposition").Single())
        Assert.Equal("<h1>Layout</h1>", Page.Html)
        Assert.Contains("downloaded the document 'layout.html' from the Host Folder 'Folder " & HostID & "'",
                        CStr(Host.Sql("SELECT Description FROM HostAuditing WHERE HostID = ? AND Activity = 'Document Viewed'", HostID)))
    End Sub

    <Fact>
    Public Sub DeletingADocumentFromItsMenuRemovesItAndAudits()
        Dim HostID As Integer = Host.NewFolder()
        Host.AddDocument(HostID, "obsolete.txt")
        Dim Page As New Browser(Host, 1, HostID)
        Page.Open()

        Page.PostBack("RadGrid1$i0$RadMenu1", "0:0")
        Assert.Equal(0L, Host.Sql("SELECT COUNT(*) FROM Documents WHERE HostID = ?", HostID))
        Assert.DoesNotContain("obsolete.txt", Page.Html)
        Assert.Contains("deleted the document 'obsolete.txt'", CStr(Host.Sql("SELECT Description FROM HostAuditing WHERE HostID = ?", HostID)))
    End Sub

    <Fact>
    Public Sub DocumentMenuOpensEditPropertiesAndUploadForThatDocument()
        Dim HostID As Integer = Host.NewFolder()
        Host.AddDocument(HostID, "a.txt", "first")
        Host.AddDocument(HostID, "b.txt", "second")
        Dim Page As New Browser(Host, 1, HostID)
        Page.Open()

        ' Edit Properties is chosen on the second row (i1) and Upload on the first (i0). The
        ' download then returns "first", showing that the page acts on the document of the last
        ' menu choice, a.txt.
        Page.PostBack("RadGrid1$i1$RadMenu1", "0:2")
        Assert.Contains("top.openMyRadWindow('/hosts/documents/editdocument.aspx?DocumentType=Folder', 600, 410);", Page.Html)
        Page.PostBack("RadGrid1$i0$RadMenu1", "0:3")
        Assert.Contains("UploadUpdatedDocument();", Page.Html)
        Page.PostBack("DownloadDocumentButton")
        Assert.Equal("first", Page.Html)
    End Sub

    <Fact>
    Public Sub ExternalLinkMenuDeletesAndEdits()
        Dim HostID As Integer = Host.NewFolder()
        Host.AddLink(HostID, "https://status.test/gone")
        Dim Page As New Browser(Host, 1, HostID)
        Page.Open()

        ' RadGrid2/RadMenu2 is the external-links grid; its root item's children are Delete at 0:0
        ' and Edit at 0:1. Edit is posted first so the link still exists.
        Page.PostBack("RadGrid2$i0$RadMenu2", "0:1")
        Assert.Contains("top.openMyRadWindow('/hosts/externallinks/editfolderlink.aspx', 600, 410);", Page.Html)
        Page.PostBack("RadGrid2$i0$RadMenu2", "0:0")
        Assert.Equal(0L, Host.Sql("SELECT COUNT(*) FROM ExternalLinks WHERE HostID = ?", HostID))
        Assert.DoesNotContain("https://status.test/gone", Page.Html)
    End Sub

    <Theory>
    <InlineData("EditPropertiesButton", "/hosts/editfolder.aspx?ScreenWidth=")>
    <InlineData("EditGuideButton", "/hosts/editfolder.aspx?EditGuide=True&ScreenWidth=")>
    <InlineData("ViewPermissionsButton", "/hosts/viewpermissions.aspx")>
    <InlineData("AddHostsButton", "/hosts/addhoststofolder.aspx")>
    Public Sub FolderButtonsRedirect(Button As String, Location As String)
        Dim Page As New Browser(Host, 1, Host.NewFolder())
        Page.Open()

        ' Browser follows no redirects, so the Location header can be read. It is relative, so
        ' OriginalString is compared rather than an absolute Uri.
        Assert.Equal(Location, Page.PostBack(Button).Headers.Location.OriginalString)
    End Sub

    <Fact>
    Public Sub RemoveHostsEmptiesOnlyThisFolder()
        Dim HostID As Integer = Host.NewFolder()
        Dim OtherID As Integer = Host.NewFolder()
        ' Two members go into this folder and one into the other. After removal the counts must be
        ' 0 and 1, proving the delete is scoped by HostID.
        Host.Sql("INSERT INTO HostFolderMembers (HostID) VALUES (?), (?), (?)", HostID, HostID, OtherID)
        Dim Page As New Browser(Host, 1, HostID)
        Page.Open()

        Page.PostBack("RemoveHostsButton")
        Assert.Equal(0L, Host.Sql("SELECT COUNT(*) FROM HostFolderMembers WHERE HostID = ?", HostID))
        Assert.Equal(1L, Host.Sql("SELECT COUNT(*) FROM HostFolderMembers WHERE HostID = ?", OtherID))
    End Sub

    <Fact>
    Public Sub DeleteFolderRemovesItWithItsDocumentsAndLinks()
        Dim HostID As Integer = Host.NewFolder()
        Host.AddDocument(HostID, "x.txt")
        Host.AddLink(HostID, "https://status.test/x")
        Dim Page As New Browser(Host, 1, HostID)
        Page.Open()

        Page.PostBack("DeleteButton")
        ' The three counts are summed, so one zero proves the folder row, its documents and its
        ' links are all gone.
        Assert.Equal(0L, Host.Sql("SELECT (SELECT COUNT(*) FROM HostFolders WHERE HostID = ?) + (SELECT COUNT(*) FROM Documents WHERE HostID = ?) + (SELECT COUNT(*) FROM ExternalLinks WHERE HostID = ?)", HostID, HostID, HostID))
        Assert.Contains("deleted the Host Folder 'Folder " & HostID & "'", CStr(Host.Sql("SELECT Description FROM HostAuditing WHERE HostID = ?", HostID)))
    End Sub

    <Fact>
    Public Sub GridLayoutIsAppliedSavedAndLoadedOnTheNextVisit()
        Dim HostID As Integer = Host.NewFolder()
        ' Twelve documents exceed the 10 rows the grid shows at first. Combo value "0" shows all
        ' 12 and is saved as "0"; a fresh Browser, which is a new session, must load it again.
        ' Value "10" then restores 10 rows and overwrites the saved setting.
        For Number As Integer = 1 To 12
            Host.AddDocument(HostID, "doc" & Number & ".txt")
        Next
        Dim Page As New Browser(Host, 2, HostID)
        Page.Open()
        Assert.Equal(10, Page.DocumentRows())

        Page.PostBack("GridActionsComboBox", Field:="GridActionsComboBox", Value:="0")
        Assert.Equal(12, Page.DocumentRows())
        Assert.Contains("displayPopupMessage('Grid Settings Successfully Saved.');", Page.Html)
        Assert.Equal("0", Host.Sql("SELECT Setting FROM GridSettings WHERE UserID = 2 AND GridName = 'HostFolderDocuments'"))
        Dim NextVisit As New Browser(Host, 2, HostID)
        NextVisit.Open()
        Assert.Equal(12, NextVisit.DocumentRows())

        NextVisit.PostBack("GridActionsComboBox", Field:="GridActionsComboBox", Value:="10")
        Assert.Equal(10, NextVisit.DocumentRows())
        Assert.Equal("10", Host.Sql("SELECT Setting FROM GridSettings WHERE UserID = 2 AND GridName = 'HostFolderDocuments'"))
    End Sub

    <Fact>
    Public Sub RefreshShowsADocumentAddedAfterTheLoad()
        Dim HostID As Integer = Host.NewFolder()
        Dim Page As New Browser(Host, 1, HostID)
        Page.Open()
        Host.AddDocument(HostID, "late-arrival.txt")

        ' The document is inserted after the page was rendered. A postback to RadAjaxManager1 with
        ' argument "Rebind" must query the grid again and show it.
        Page.PostBack("RadAjaxManager1", "Rebind")
        Assert.Contains("late-arrival.txt", Page.Html)
    End Sub

End Class
