' The rules and branches that the page's jobs rest on.
<Collection("Page")>
Public Class RuleTests

    Private ReadOnly Host As PageHost

    Public Sub New(Host As PageHost)
        Me.Host = Host
    End Sub

    ' The opening tag of the element with that id.
    Private Shared Function Tag(Html As String, ID As String) As String
        ' Finds the first opening tag with a lowercase tag name that carries that exact id, and
        ' returns an empty string when there is none.
        Return Regex.Match(Html, "<[a-z]+ [^>]*id=""" & ID & """[^>]*>").Value
    End Function

    ' A disabled LinkButton renders without its postback.
    Private Shared Sub AssertButtonDisabled(Html As String, ID As String)
        ' An enabled LinkButton carries __doPostBack in its href, so its absence from the opening
        ' tag marks it as disabled.
        Assert.DoesNotContain("__doPostBack", Tag(Html, ID))
    End Sub

    ' A row menu item that posts back is a link; a disabled one is text with its ToolTip.
    Private Shared Function MenuItemLink(Text As String) As String
        ' The result is used as a regex with Text inserted unescaped, so texts with regex
        ' metacharacters would need escaping.
        Return "<a href=""#""[^>]*>" & Text & "</a>"
    End Function

    Private Shared Sub AssertMenuItemDisabled(Html As String, Text As String, ToolTip As String)
        ' The ToolTip is attribute-encoded first, so an apostrophe appears as &#39; as it does in
        ' the page, then regex-escaped. The title must be followed, within the same tag, by the
        ' item's text.
        Assert.Matches("title=""" & Regex.Escape(Web.HttpUtility.HtmlAttributeEncode(ToolTip)) & """[^>]*>" & Text & "<", Html)
        Assert.DoesNotMatch(MenuItemLink(Text), Html)
    End Sub

    <Fact>
    Public Sub PageRedirectsWhenTheFolderCannotBeShown()
        Dim Forbidden As Integer = Host.NewFolder()
        ' Removing the permission rows keeps the folder but forbids it. Deleting the HostFolders
        ' row for the second folder gives the not-found case.
        Host.Sql("DELETE FROM HostFolderPermissions WHERE HostID = ?", Forbidden)
        Dim Missing As Integer = Host.NewFolder()
        Host.Sql("DELETE FROM HostFolders WHERE HostID = ?", Missing)
        Dim Open As Func(Of Browser, String) = Function(Page) Page.Get("/hosts/folder.aspx").Headers.Location.OriginalString

        Assert.Equal("/error/insufficientpermissionsfolder.aspx", Open(New Browser(Host, 1, Forbidden)))
        Assert.Equal("/error/recordnotfound.aspx", Open(New Browser(Host, 1, Missing)))
        ' User 0 has no Users row, so sign-in leaves no user and the page sends the browser back
        ' to sign-in. The return URL's slashes are encoded as lowercase %2f.
        Assert.Equal("/signin.aspx?ReturnUrl=%2fhosts%2ffolder.aspx", Open(New Browser(Host, 0, Host.NewFolder())))
        ' With ViewAccessRequests in the session the page redirects to pending access requests,
        ' even for a folder the user may open.
        Assert.Equal("/passwords/shared/viewpendingaccessrequests.aspx", Open(New Browser(Host, 1, Host.NewFolder(), "&ViewAccessRequests=True")))
    End Sub

    <Fact>
    Public Sub FolderWithoutFilterOrGuideShowsNeither()
        Dim HostID As Integer = Host.NewFolder()
        ' PropagatePermissions 0 selects the manual text. HostsFilter stays False, so
        ' HostNameMatch renders empty even though 'web' is stored, and the empty Guide gives the
        ' no-guide text.
        Host.Sql("UPDATE HostFolders SET PropagatePermissions = 0 WHERE HostID = ?", HostID)
        Dim Html As String = New Browser(Host, 1, HostID).Open()

        Assert.Contains("<span id=""HostNameMatch""></span>", Html)
        Assert.Contains("This Folder is set to have its permissions managed manually", Html)
        Assert.Contains("No Guide has been specified for this Folder.", Html)
    End Sub

    <Fact>
    Public Sub WithoutFeaturePermissionsButtonsAndRowItemsAreDisabled()
        Dim HostID As Integer = Host.NewFolder()
        Host.AddDocument(HostID, "report.txt")
        Host.AddLink(HostID, "https://status.test/report")
        ' User 2 has no FeatureAccess rows. Buttons and the row Delete item are disabled, while
        ' Download Document stays a link; user 1 on the same folder gets Delete as a link.
        Dim Html As String = New Browser(Host, 2, HostID).Open()

        Assert.Contains("title=""You do not have the correct permissions to access this feature""", Tag(Html, "EditPropertiesButton"))
        AssertButtonDisabled(Html, "DeleteButton")
        AssertButtonDisabled(Html, "AddButton")
        AssertButtonDisabled(Html, "AddLinkButton")
        AssertMenuItemDisabled(Html, "Delete", "You do not have the appropriate permissions to this Folder for this feature.")
        Assert.Matches(MenuItemLink("Download Document"), Html)
        Assert.Matches(MenuItemLink("Delete"), New Browser(Host, 1, HostID).Open())
    End Sub

    <Fact>
    Public Sub FolderOfAnotherSiteShowsTheExpiredLicence()
        ' A folder of site 3 shows the subscription alert and disables actions with the
        ' expired-licence tooltip. A default folder, site 0, shows no alert and keeps Delete
        ' enabled.
        Dim HostID As Integer = Host.NewFolder(SiteID:=3)
        Host.AddDocument(HostID, "remote.txt")
        Dim Html As String = New Browser(Host, 1, HostID).Open()

        Assert.Contains("id=""SubscriptionAlert""", Html)
        Assert.Contains("<span id=""SiteLocation"">Remote Office</span>", Html)
        Assert.Contains("title=""Your license subscription for this feature has expired.""", Tag(Html, "DeleteButton"))
        AssertMenuItemDisabled(Html, "Edit Properties", "Your license subscription for this feature has expired.")
        Dim Internal As String = New Browser(Host, 1, Host.NewFolder()).Open()
        Assert.DoesNotContain("id=""SubscriptionAlert""", Internal)
        Assert.Contains("__doPostBack", Tag(Internal, "DeleteButton"))
    End Sub

    <Fact>
    Public Sub SessionSettingsDisableWhatTheCodeSays()
        Dim HostID As Integer = Host.NewFolder()
        Host.AddDocument(HostID, "manual.txt")
        ' The last-node column is cleared before the first visit and again before the next two.
        ' The final assertion therefore shows that neither the impersonating visit nor the
        ' passive-node visit records the folder.
        Host.Sql("UPDATE Users SET LastHostsNavTreeNode = NULL WHERE UserID = 1")

        Dim NoDocuments As String = New Browser(Host, 1, HostID, "&AllowDocuments=False").Open()
        Assert.Contains("title=""This feature has been disabled by your", Tag(NoDocuments, "AddButton"))
        Assert.Matches("title=""This feature has been disabled by your[^""]*""[^>]*>Download Document<", NoDocuments)
        Host.Sql("UPDATE Users SET LastHostsNavTreeNode = NULL WHERE UserID = 1")

        Dim Impersonating As String = New Browser(Host, 1, HostID, "&ImpersonatingUser=True").Open()
        ' The attribute renders the apostrophe in "user's" as &#39;, which is turned back before
        ' comparing.
        Assert.Contains("title=""You cannot use this feature when impersonating another user's account.""", Tag(Impersonating, "ViewPermissionsButton").Replace("&#39;", "'"))
        ' GridActionsComboBox belongs to the documents grid and GridActionsComboBox2 to the links
        ' grid. The check only needs "disabled" anywhere in the opening tag.
        Assert.Contains("disabled", Tag(Impersonating, "GridActionsComboBox"))
        AssertMenuItemDisabled(Impersonating, "Download Document", "You cannot use this feature when impersonating another user's account.")

        Dim Passive As String = New Browser(Host, 1, HostID, "&PassiveNode=True").Open()
        AssertButtonDisabled(Passive, "DeleteButton")
        Assert.Contains("disabled", Tag(Passive, "GridActionsComboBox2"))
        Assert.DoesNotMatch(MenuItemLink("Delete"), Passive)
        Assert.IsType(Of DBNull)(Host.Sql("SELECT LastHostsNavTreeNode FROM Users WHERE UserID = 1"))
    End Sub

    <Fact>
    Public Sub ShowPasswordListIDsShowsTheDocumentIDColumn()
        Dim HostID As Integer = Host.NewFolder()
        Host.AddDocument(HostID, "ids.txt")

        ' The same folder and user are opened with and without ShowPasswordListIDs in the session.
        ' Only the first must show a DocumentID header cell.
        Assert.Matches("<th[^>]*>DocumentID</th>", New Browser(Host, 1, HostID, "&ShowPasswordListIDs=True").Open())
        Assert.DoesNotMatch("<th[^>]*>DocumentID</th>", New Browser(Host, 1, HostID).Open())
    End Sub

    <Fact>
    Public Sub SessionRecordingsInProgressAreEnded()
        ' Both users start with a recording in progress. A visit as user 1 with RecordSessions
        ' must end user 1's recording, clearing InProgress and setting EndTime, and leave user 2's
        ' running.
        Host.Sql("INSERT INTO SessionRecordings (UserID, InProgress) VALUES (1, 1), (2, 1)")
        Call New Browser(Host, 1, Host.NewFolder(), "&RecordSessions=True").Open()

        Assert.Equal(0L, Host.Sql("SELECT COUNT(*) FROM SessionRecordings WHERE UserID = 1 AND (InProgress OR EndTime IS NULL)"))
        Assert.Equal(1L, Host.Sql("SELECT COUNT(*) FROM SessionRecordings WHERE UserID = 2 AND InProgress"))
    End Sub

    <Fact>
    Public Sub AnErrorWhileBindingIsLogged()
        Dim HostID As Integer = Host.NewFolder()
        Host.AddDocument(HostID, "culture.txt")
        ' "not-a-culture" is not a valid culture name. The binding of the grid is expected to fail
        ' on it and log a 'General Error' row with an error code for user 1 rather than break the
        ' test run.
        Call New Browser(Host, 1, HostID, "&UserCultureInfo=not-a-culture").Open()

        Assert.Contains("Error Code = ", CStr(Host.Sql("SELECT Message FROM DebugInfo WHERE Category = 'General Error' AND UserID = 1")))
    End Sub

End Class
