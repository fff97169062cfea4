Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI
Imports Passwordstate

Partial Class hosts_folder
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Runs all of its setup only on the first request for the page and not on postbacks. Order
    ''' matters: PopulateFields stores SiteID and HostName in the session before QuerySites and the
    ''' license check read SiteID. QueryHostFeaturePermissions sets the two permission flags before
    ''' the button checks read them. The grids' ItemDataBound handlers read these same session
    ''' flags.
    ''' </summary>
    Protected Sub Page_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then
            Common.QuerySessionStatus(Page.Request.Url.AbsolutePath)
            ' Puts the shared CSS styling into the head literal, after a leading newline.
            litHead.Text = System.Environment.NewLine + Common.ReturnCSSStyling()

            ' Users who have the ViewAccessRequests session flag set are sent to the pending
            ' access requests page instead of this folder view.
            If Session("ViewAccessRequests") = "True" Then
                Response.Redirect("/passwords/shared/viewpendingaccessrequests.aspx")
            End If

            ' Restores each grid's saved layout under a name and the screen resolution. The names
            ' HostFolderDocuments and HostFolderExternalLinks must match the ones the GridActions
            ' handlers pass to SaveGridSettings, or saved layouts will not be found.
            GridSetting.LoadGridSettings("HostFolderDocuments", Session("ScreenResolution"), RadGrid1)
            GridSetting.LoadGridSettings("HostFolderExternalLinks", Session("ScreenResolution"), RadGrid2)

            ' Check to be sure the user as permissions for this Host Folder 
            If Host.QueryHostFolderPermissionsForUser(Session("HostID"), Session("UserID")) = False Then
                ' Passing true ends the response here, so nothing after this line runs for a user
                ' without rights to this folder.
                Response.Redirect("/error/insufficientpermissionsfolder.aspx", true)
            End If

            PopulateFields()
            QuerySites()
            QueryHostFeaturePermissions()

            ' The flag was just set by QueryHostFeaturePermissions. Clearing OnClientClick as well
            ' as Enabled stops the client-side handler from running, and the CSS class gives the
            ' disabled look.
            If Session("HostDocLinkPermissions") = "False" Then
                AddButton.Enabled = false
                AddButton.OnClientClick = Nothing
                AddButton.CssClass = "stLink_Disabled"
                AddLinkButton.Enabled = false
                AddLinkButton.OnClientClick = Nothing
                AddLinkButton.CssClass = "stLink_Disabled"
            End If

            ' Marks the document context as a folder for later document actions. OpenDocument sets
            ' the same value again.
            Session("DocumentType") = "Folder"

            ' update the users last accessed host in the navigation tree 
            If HttpContext.Current.Session("PassiveNode") = False AndAlso Session("HostsLoadOnDemand") = "False" AndAlso (Session("ImpersonatingUser") is Nothing Or Session("ImpersonatingUser") = "") Then  ' don't run if a passive node or if running in load on demand mode
                ' Runs only when the node is not passive, the hosts tree is not in load-on-demand
                ' mode, and no impersonation value is present; a missing or empty
                ' ImpersonatingUser both count as not impersonating.
                Passwordstate.User.UpdateLastHostsNavTreeNode(Session("HostID"))
            End If

            ' Each of the disabling blocks below can hit the same buttons, and a later block
            ' overwrites an earlier tooltip. For example, if AllowDocuments is "False" and the
            ' user is impersonating, AddButton shows the impersonation tooltip.
            If Session("HostFolderPermissions") = "False" Then

                EditPropertiesButton.Enabled = False
                EditPropertiesButton.OnClientClick = Nothing
                EditPropertiesButton.CssClass = "stLink_Disabled"
                EditPropertiesButton.ToolTip = "You do not have the correct permissions to access this feature"

                RemoveHostsButton.Enabled = False
                RemoveHostsButton.OnClientClick = Nothing
                RemoveHostsButton.CssClass = "stLink_Disabled"
                RemoveHostsButton.ToolTip = "You do not have the correct permissions to access this feature"

                AddHostsButton.Enabled = False
                AddHostsButton.OnClientClick = Nothing
                AddHostsButton.CssClass = "stLink_Disabled"
                AddHostsButton.ToolTip = "You do not have the correct permissions to access this feature"

                DeleteButton.Enabled = False
                DeleteButton.OnClientClick = Nothing
                DeleteButton.CssClass = "stLink_Disabled"
                DeleteButton.ToolTip = "You do not have the correct permissions to access this feature"

                EditGuideButton.Enabled = False
                EditGuideButton.OnClientClick = Nothing
                EditGuideButton.CssClass = "stLink_Disabled"
                EditGuideButton.ToolTip = "You do not have the correct permissions to access this feature"

            End If

            ' SiteID "0" is the internal site, as QuerySites shows. Buttons are locked only for
            ' folders on another site while remote site licenses are expired: SiteID "3" with
            ' expired licenses is locked, and SiteID "0" is not.
            If Session("RemoteSiteLicensesExpired") = "True" And Session("SiteID") <> "0" Then

                ' Unlike the permission block, this one also locks AddLinkButton and AddButton,
                ' because all document and link actions fall under the license.
                SubscriptionAlert.Visible = True

                EditPropertiesButton.Enabled = False
                EditPropertiesButton.ToolTip = "Your license subscription for this feature has expired."
                EditPropertiesButton.OnClientClick = Nothing
                EditPropertiesButton.CssClass = "stLink_Disabled"

                RemoveHostsButton.Enabled = False
                RemoveHostsButton.ToolTip = "Your license subscription for this feature has expired."
                RemoveHostsButton.OnClientClick = Nothing
                RemoveHostsButton.CssClass = "stLink_Disabled"

                AddHostsButton.Enabled = False
                AddHostsButton.ToolTip = "Your license subscription for this feature has expired."
                AddHostsButton.OnClientClick = Nothing
                AddHostsButton.CssClass = "stLink_Disabled"

                DeleteButton.Enabled = False
                DeleteButton.ToolTip = "Your license subscription for this feature has expired."
                DeleteButton.OnClientClick = Nothing
                DeleteButton.CssClass = "stLink_Disabled"

                EditGuideButton.Enabled = False
                EditGuideButton.ToolTip = "Your license subscription for this feature has expired."
                EditGuideButton.OnClientClick = Nothing
                EditGuideButton.CssClass = "stLink_Disabled"

                AddLinkButton.Enabled = False
                AddLinkButton.ToolTip = "Your license subscription for this feature has expired."
                AddLinkButton.OnClientClick = Nothing
                AddLinkButton.CssClass = "stLink_Disabled"

                AddButton.Enabled = False
                AddButton.ToolTip = "Your license subscription for this feature has expired."
                AddButton.OnClientClick = Nothing
                AddButton.CssClass = "stLink_Disabled"

            End If

            ' Only AddButton is affected here; AddLinkButton stays as it is, since this flag
            ' covers documents only.
            If Session("AllowDocuments") = "False" Then
                AddButton.Enabled = false
                AddButton.OnClientClick = Nothing
                AddButton.CssClass = "stLink_Disabled"
                AddButton.ToolTip = "This feature has been disabled by your Passwordstate Security Administrator(s)"
            End If


            ' Impersonation locks the widest set of controls, including ViewPermissionsButton and
            ' both grid layout combo boxes, which no other permission block touches.
            If Session("ImpersonatingUser") = "True" Then

                AddButton.Enabled = false
                AddButton.OnClientClick = Nothing
                AddButton.CssClass = "stLink_Disabled"
                AddButton.ToolTip = "You cannot use this feature when impersonating another user's account."

                AddLinkButton.Enabled = false
                AddLinkButton.OnClientClick = Nothing
                AddLinkButton.CssClass = "stLink_Disabled"
                AddLinkButton.ToolTip = "You cannot use this feature when impersonating another user's account."

                ViewPermissionsButton.Enabled = false
                ViewPermissionsButton.OnClientClick = Nothing
                ViewPermissionsButton.CssClass = "stLink_Disabled"
                ViewPermissionsButton.ToolTip = "You cannot use this feature when impersonating another user's account."

                EditPropertiesButton.Enabled = false
                EditPropertiesButton.OnClientClick = Nothing
                EditPropertiesButton.CssClass = "stLink_Disabled"
                EditPropertiesButton.ToolTip = "You cannot use this feature when impersonating another user's account."

                GridActionsComboBox.Enabled = false
                GridActionsComboBox2.Enabled = false

                AddHostsButton.Enabled = false
                AddHostsButton.ToolTip = "You cannot use this feature when impersonating another user's account."
                AddHostsButton.OnClientClick = Nothing
                AddHostsButton.CssClass = "stLink_Disabled"

                RemoveHostsButton.Enabled = false
                RemoveHostsButton.ToolTip = "You cannot use this feature when impersonating another user's account."
                RemoveHostsButton.OnClientClick = Nothing
                RemoveHostsButton.CssClass = "stLink_Disabled"

                DeleteButton.Enabled = false
                DeleteButton.ToolTip = "You cannot use this feature when impersonating another user's account."
                DeleteButton.OnClientClick = Nothing
                DeleteButton.CssClass = "stLink_Disabled"

                EditGuideButton.Enabled = false
                EditGuideButton.ToolTip = "You cannot use this feature when impersonating another user's account."
                EditGuideButton.OnClientClick = Nothing
                EditGuideButton.CssClass = "stLink_Disabled"

            End If


            If Session("RecordSessions") = "True" And Session("HostsTabPermissions") = "True" Then
                ' Any in-progress session recordings for this user are ended whenever the folder
                ' page loads, but only if recording is enabled and the user has hosts tab access.
                SessionRecording.EndAllInProgressSessionRecordingsForUser()
            End If

            ' Sets no tooltips, so a button already locked by an earlier block keeps that block's
            ' tooltip. AddHostsButton and EditGuideButton are not touched here.
            If Session("PassiveNode") = True Then

                EditPropertiesButton.Enabled = False
                EditPropertiesButton.OnClientClick = Nothing
                EditPropertiesButton.CssClass = "stLink_Disabled"

                RemoveHostsButton.Enabled = False
                RemoveHostsButton.OnClientClick = Nothing
                RemoveHostsButton.CssClass = "stLink_Disabled"

                DeleteButton.Enabled = False
                DeleteButton.OnClientClick = Nothing
                DeleteButton.CssClass = "stLink_Disabled"

                AddButton.Enabled = False
                AddButton.OnClientClick = Nothing
                AddButton.CssClass = "stLink_Disabled"

                AddLinkButton.Enabled = False
                AddLinkButton.OnClientClick = Nothing
                AddLinkButton.CssClass = "stLink_Disabled"

                GridActionsComboBox.Enabled = False
                GridActionsComboBox2.Enabled = False

            End If

        End If

    End Sub

    ''' <summary>
    ''' Reads the folder's properties for Session("HostID") and fills the header, filter, permission
    ''' model and guide controls. It also stores SiteID, HostName and PropagatePermissions in the
    ''' session, where Page_Load, QuerySites, DeleteDocument and the grid handlers read them later.
    ''' </summary>
    Sub PopulateFields()

        Dim dt As DataTable
        Dim HTML As String = ""
        dt = New DataTable
        Dim drow As DataRow
        dt = Host.QueryHostFolderProperties(Session("HostID"))

        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString()
            ' An empty result records the page and method name in FunctionCall before redirecting
            ' to the not-found page.
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            ' If more than one row came back, each row overwrites the controls and session values,
            ' so the last row wins.
            For Each drow In dt.Rows

                ' Database text is HTML-encoded before it goes into labels, so it shows as literal
                ' text.
                TitleLabel.Text = "Folder - " + HttpUtility.HtmlEncode(drow("HostName").ToString() )
                HostName.Text = HttpUtility.HtmlEncode(drow("HostName").ToString())

                If drow("Description").ToString() <> "" Then
                    ' The description is wrapped in parentheses before encoding; for example, "Web
                    ' tier" is shown as "(Web tier)". An empty description leaves the label
                    ' unchanged.
                    Description.Text = HttpUtility.HtmlEncode("(" & drow("Description").ToString() & ")")
                End If

                Session("SiteID") = drow("SiteID").ToString()
                Session("HostName") = drow("HostName").ToString()
                Session("PropagatePermissions") = drow("PropagatePermissions")
                ' The permalink is SiteURL followed by "/hfid=" and the host folder ID; for
                ' example, HostID 42 gives "<SiteURL>/hfid=42".
                Permalink.Text = HttpUtility.HtmlEncode(Session("SiteURL") & "/hfid=" & Session("HostID") )

                ' The filter criteria labels are filled only when the folder's HostsFilter column
                ' is "True"; otherwise they keep their markup defaults.
                If drow("HostsFilter").ToString() = "True" Then
                    HostNameMatch.Text = HttpUtility.HtmlEncode(drow("HostNameMatch").ToString())
                    TagMatch.Text      = HttpUtility.HtmlEncode(drow("TagMatch").ToString())
                    HostType.Text     = HttpUtility.HtmlEncode(drow("HostType").ToString())
                    ' Adds a space after each comma in the stored list for display; for example,
                    ' "Windows,Linux" becomes "Windows, Linux".
                    OperatingSystem.Text = HttpUtility.HtmlEncode(drow("OperatingSystem").ToString().Replace(",", ", "))
                    DatabaseServer.Text = HttpUtility.HtmlEncode(drow("DatabaseServerType").ToString().Replace(",", ", "))

                End If

                ' Reads back the raw column value just stored in the session and compares it as
                ' text with "True" to choose the label text and icon.
                If Session("PropagatePermissions") = "True" Then
                    PermissionModel.Text = "This Folder is propagating permissions down to all nested Folders."
                    PermissionModelImage.ImageUrl = "/images/folder_p.png"
                Else
                    PermissionModel.Text = "This Folder is set to have its permissions managed manually, but not have them propagated."
                    PermissionModelImage.ImageUrl = "/images/folder_i.png"
                End If

                If drow("Guide").ToString() <> "" Then
                    Dim sanitizer As New Ganss.XSS.HtmlSanitizer()
                    ' The guide is meant to show as HTML, so it is run through HtmlSanitizer,
                    ' which strips disallowed markup, instead of being HTML-encoded like the other
                    ' fields.
                    FolderGuide.Text = sanitizer.Sanitize(drow("Guide").ToString())
                Else
                    FolderGuide.Text = "No Guide has been specified for this Folder."
                End If

            Next

        End If

        dt.Dispose()

    End Sub

    ''' <summary>
    ''' Any AJAX request raised through the manager resets sorting and grouping on both grids. The
    ''' rebinds then fire NeedDataSource, so both lists are queried again.
    ''' </summary>
    Protected Sub RadAjaxManager1_AjaxRequest(sender As Object, e As Telerik.Web.UI.AjaxRequestEventArgs) Handles RadAjaxManager1.AjaxRequest
        RadGrid1.MasterTableView.SortExpressions.Clear()
        RadGrid1.MasterTableView.GroupByExpressions.Clear()
        RadGrid1.Rebind()

        RadGrid2.MasterTableView.SortExpressions.Clear()
        RadGrid2.MasterTableView.GroupByExpressions.Clear()
        RadGrid2.Rebind()
    End Sub

    ''' <summary>
    ''' Turns the SiteID that PopulateFields stored into a display name. "0" maps directly to
    ''' "Internal"; any other ID is looked up in the site locations list.
    ''' </summary>
    Sub QuerySites()

        If Session("SiteID") = "0" Then
            SiteLocation.Text = "Internal"
        Else

            Dim dt As DataTable = Passwordstate.SiteLocation.QuerySiteLocations({""})

            ' Scans every row for a matching SiteID. If none matches, the SiteLocation label keeps
            ' whatever text it already had.
            For Each drow As DataRow In dt.Rows
                If drow("SiteID").ToString() = Session("SiteID") Then
                    SiteLocation.Text = drow("SiteLocation").ToString()
                End If
            Next

            dt.Dispose()

        End If

    End Sub

#Region "RadGrid1 Code"

    ''' <summary>
    ''' Telerik raises NeedDataSource whenever the grid needs data, including after Rebind, so the
    ''' documents are queried again each time the grid binds.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        Get_RadGrid1_Data()
    End Sub

    ''' <summary>
    ''' Loads the folder's documents into RadGrid1 and formats the Modified column as a short date
    ''' in the user's culture. Failures are logged and do not propagate.
    ''' </summary>
    Protected Sub Get_RadGrid1_Data()

        Try

            Dim dt As DataTable = New DataTable
            dt = Document.QueryHostFolderDocuments(Session("HostID"))
            ' The data source is assigned before the date format is worked out, so the rows still
            ' bind if the culture lookup below throws.
            RadGrid1.DataSource = dt

            Dim column As GridBoundColumn = CType(RadGrid1.Columns.FindByUniqueName("Modified"), GridBoundColumn)
            If Session("UserCultureInfo").ToString() <> "" Then
                ' Prefers the user's own culture and falls back to the session default. Passing
                ' False ignores local overrides of the culture's settings. For example, "en-US"
                ' has the short date pattern "M/d/yyyy", which gives the format string
                ' "{0:M/d/yyyy}".
                Dim dtfi As DateTimeFormatInfo = New CultureInfo(Session("UserCultureInfo").ToString(), False).DateTimeFormat
                column.DataFormatString = "{0:" + dtfi.ShortDatePattern + "}"
            Else
                Dim dtfi As DateTimeFormatInfo = New CultureInfo(Session("CultureInfo").ToString(), False).DateTimeFormat
                column.DataFormatString = "{0:" + dtfi.ShortDatePattern + "}"
            End If


        Catch ex As Exception
            ' A failure is stored in the ErrorCode and stacktrace session values and written to
            ' the debug log; the grid just binds with what it has.
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString()
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString()
            Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString() & ", StackTrace = " & ex.StackTrace.ToString(), "Error")
        End Try

    End Sub

    Protected Sub RadGrid2_NeedDataSource(ByVal source As Object, ByVal e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid2.NeedDataSource
        Get_RadGrid2_Data()
    End Sub

    ''' <summary>
    ''' Loads the folder's external links into RadGrid2, with the same error handling as
    ''' Get_RadGrid1_Data but without any date formatting.
    ''' </summary>
    Protected Sub Get_RadGrid2_Data()

        Try

            Dim dt As DataTable = New DataTable
            dt = ExternalLink.QueryFolderExternalLinks(Session("HostID"))
            RadGrid2.DataSource = dt

        Catch ex As Exception
            HttpContext.Current.Session("ErrorCode") = ex.Message.ToString()
            HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString()
            Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString() & ", StackTrace = " & ex.StackTrace.ToString(), "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Cuts the grid's shared filter menu down to the listed operations. The index moves forward
    ''' only when an item is kept, because RemoveAt shifts the following items down. For example,
    ''' with [NoFilter, Between, Contains]: NoFilter is kept and i becomes 1, Between is removed and
    ''' Contains moves to index 1, Contains is kept and the loop ends.
    ''' </summary>
    Private Sub RadGrid1_Init(sender As Object, e As EventArgs) Handles RadGrid1.Init
        Dim filterMenu As GridFilterMenu = RadGrid1.FilterMenu
        Dim i As Integer = 0
        While i < filterMenu.Items.Count
            If filterMenu.Items(i).Text = "NoFilter" Or _
                filterMenu.Items(i).Text = "Contains" Or _
                filterMenu.Items(i).Text = "DoesNotContain" Or _
                filterMenu.Items(i).Text = "StartsWith" Or _
                filterMenu.Items(i).Text = "EndsWith" Or _
                filterMenu.Items(i).Text = "EqualTo" Or _
                filterMenu.Items(i).Text = "NotEqualTo" Or _
                filterMenu.Items(i).Text = "GreaterThan" Or _
                filterMenu.Items(i).Text = "LessThan" Or _
                filterMenu.Items(i).Text = "GreaterThanOrEqualTo" Or _
                filterMenu.Items(i).Text = "LessThanOrEqualTo" Then
                i = i + 1
            Else
                filterMenu.Items.RemoveAt(i)
            End If
        End While
    End Sub

    ''' <summary>
    ''' Applies the same filter operation list to the external links grid, using the same
    ''' remove-in-place loop.
    ''' </summary>
    Private Sub RadGrid2_Init(sender As Object, e As EventArgs) Handles RadGrid2.Init
        Dim filterMenu As GridFilterMenu = RadGrid2.FilterMenu
        Dim i As Integer = 0
        While i < filterMenu.Items.Count
            If filterMenu.Items(i).Text = "NoFilter" Or _
                filterMenu.Items(i).Text = "Contains" Or _
                filterMenu.Items(i).Text = "DoesNotContain" Or _
                filterMenu.Items(i).Text = "StartsWith" Or _
                filterMenu.Items(i).Text = "EndsWith" Or _
                filterMenu.Items(i).Text = "EqualTo" Or _
                filterMenu.Items(i).Text = "NotEqualTo" Or _
                filterMenu.Items(i).Text = "GreaterThan" Or _
                filterMenu.Items(i).Text = "LessThan" Or _
                filterMenu.Items(i).Text = "GreaterThanOrEqualTo" Or _
                filterMenu.Items(i).Text = "LessThanOrEqualTo" Then
                i = i + 1
            Else
                filterMenu.Items.RemoveAt(i)
            End If
        End While
    End Sub

    ''' <summary>
    ''' Handles the per-row document menu. The item value holds
    ''' DocumentID¿DocumentName¿HostID¿HostName, as built in RadGrid1_ItemDataBound. The action is
    ''' chosen by the item's Text, so the case labels must match the menu text exactly.
    ''' </summary>
    Protected Sub RadMenu1_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
        Dim strItemValue As String = e.Item.Value.ToString()
        Dim words As String() = strItemValue.Split(New Char() {"¿"c})
        Dim OptionSelected As String = e.Item.Text

        Select Case OptionSelected

            Case "Download Document"
                ' Stores the chosen document in the session, where DownloadDocument reads it back,
                ' and then starts the download from the client script.
                Session("DocumentID") = words(0)
                Dim strJavaScript As String = "initiateDownloadDocument();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", strJavaScript.ToString, True)

            Case "Upload Updated Document"
                Session("DocumentID") = words(0)
                Session("LinkID") = ""
                Dim strJavaScript As String = "UploadUpdatedDocument();"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", strJavaScript.ToString, True)

            Case "Edit Properties"
                Session("DocumentID") = words(0)
                Session("LinkID") = ""
                Dim url As String = "/hosts/documents/editdocument.aspx?DocumentType=Folder"
                ' Opens the edit page in a 600 by 410 RadWindow in the top-level frame. The edit
                ' page takes the document from Session("DocumentID") and not from the URL.
                Dim strJavaScript As String = "top.openMyRadWindow('" & url & "', 600, 410);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", strJavaScript.ToString, True)

            Case "Delete"
                ' words(0) is converted to Integer for DeleteDocument, so a non-numeric ID would
                ' throw. The grid is then queried again and rebound so the deleted row disappears.
                DeleteDocument(words(0), words(1))
                Get_RadGrid1_Data()
                RadGrid1.Rebind()

        End Select

    End Sub

    ''' <summary>
    ''' Handles the per-row external link menu. The item value holds LinkID¿Description, as built in
    ''' RadGrid2_ItemDataBound, and only the ID is used.
    ''' </summary>
    Protected Sub RadMenu2_ItemClick(ByVal sender As Object, ByVal e As RadMenuEventArgs)
        Dim strItemValue As String = e.Item.Value.ToString()
        Dim words As String() = strItemValue.Split(New Char() {"¿"c})
        Dim OptionSelected As String = e.Item.Text

        Select Case OptionSelected

            Case "Edit Properties"
                Session("ExternalLinkID") = words(0)

                Dim url As String = "/hosts/externallinks/editfolderlink.aspx"
                Dim strJavaScript As String = "top.openMyRadWindow('" & url & "', 600, 410);"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "OpenWindow", strJavaScript.ToString, True)

            Case "Delete"
                Session("ExternalLinkID") = words(0)
                ' Deletes the link by the ID just stored in the session, then refreshes RadGrid2
                ' so the row disappears.
                ExternalLink.DeleteExternalLink(Session("ExternalLinkID"))
                Get_RadGrid2_Data()
                RadGrid2.Rebind()

        End Select

    End Sub

    ''' <summary>
    ''' Deletes a document from this folder, passing the folder's ID and name from the session along
    ''' with the document's ID and name.
    ''' </summary>
    Sub DeleteDocument(ByVal DocumentID As Integer, DocumentName As String)
        Document.DeleteHostFolderDocument(DocumentID, Session("HostID"), Session("HostName"), DocumentName)
    End Sub

    ''' <summary>
    ''' Stamps each data row's menu items with the row's document details and disables items the
    ''' user may not use. Reading DataKeyValues requires DocumentName and DocumentID to be data key
    ''' names on the grid.
    ''' </summary>
    Protected Sub RadGrid1_ItemDataBound(ByVal sender As Object, ByVal e As GridItemEventArgs) Handles RadGrid1.ItemDataBound
        Try

            If TypeOf e.Item Is GridDataItem Then

                Dim item As GridDataItem = TryCast(e.Item, GridDataItem)
                Dim RadMenu1 As RadMenu = CType(e.Item.FindControl("RadMenu1"), RadMenu)
                Dim HostName As String = Session("HostName").ToString()
                Dim DocumentName As String = item.OwnerTableView.DataKeyValues(item.ItemIndex)("DocumentName").ToString()
                Dim DocumentID As String = item.OwnerTableView.DataKeyValues(item.ItemIndex)("DocumentID").ToString()
                Dim HostID As String = Session("HostID").ToString()
                ' Builds the value that RadMenu1_ItemClick splits on "¿"; a "¿" inside a document
                ' name would move the later fields.
                Dim strValue As String = DocumentID & "¿" & DocumentName & "¿" & HostID & "¿" & HostName

                ' FindItemByText returns Nothing when no item has that text, and the next line
                ' would then throw; the error is caught and logged below.
                RadMenu1.FindItemByText("Edit Properties").Value = strValue
                RadMenu1.FindItemByText("Delete").Value = strValue
                RadMenu1.FindItemByText("Download Document").Value = strValue
                RadMenu1.FindItemByText("Upload Updated Document").Value = strValue

                ' These checks match the Page_Load button rules item by item. Later blocks
                ' overwrite earlier tooltips, and Download Document is left enabled by the
                ' permission and license checks.
                If Session("HostDocLinkPermissions") = "False" Then

                    RadMenu1.FindItemByText("Edit Properties").Enabled = False
                    RadMenu1.FindItemByText("Delete").Enabled = False
                    RadMenu1.FindItemByText("Upload Updated Document").Enabled = False
                    RadMenu1.FindItemByText("Edit Properties").ToolTip = "You do not have the appropriate permissions to this Folder for this feature."
                    RadMenu1.FindItemByText("Delete").ToolTip = "You do not have the appropriate permissions to this Folder for this feature."
                    RadMenu1.FindItemByText("Upload Updated Document").ToolTip = "You do not have the appropriate permissions to this Folder for this feature."

                End If

                If Session("RemoteSiteLicensesExpired") = "True" And Session("SiteID") <> "0" Then

                    RadMenu1.FindItemByText("Edit Properties").Enabled = False
                    RadMenu1.FindItemByText("Delete").Enabled = False
                    RadMenu1.FindItemByText("Upload Updated Document").Enabled = False
                    RadMenu1.FindItemByText("Edit Properties").ToolTip = "Your license subscription for this feature has expired."
                    RadMenu1.FindItemByText("Delete").ToolTip = "Your license subscription for this feature has expired."
                    RadMenu1.FindItemByText("Upload Updated Document").ToolTip = "Your license subscription for this feature has expired."

                End If


                If Session("AllowDocuments") = "False" Then

                    RadMenu1.FindItemByText("Download Document").Enabled = False
                    RadMenu1.FindItemByText("Upload Updated Document").Enabled = False
                    RadMenu1.FindItemByText("Edit Properties").Enabled = False
                    RadMenu1.FindItemByText("Delete").Enabled = False

                    RadMenu1.FindItemByText("Download Document").ToolTip = "This feature has been disabled by your Passwordstate Security Administrator(s)"
                    RadMenu1.FindItemByText("Upload Updated Document").ToolTip = "This feature has been disabled by your Passwordstate Security Administrator(s)"
                    RadMenu1.FindItemByText("Edit Properties").ToolTip = "This feature has been disabled by your Passwordstate Security Administrator(s)"
                    RadMenu1.FindItemByText("Delete").ToolTip = "This feature has been disabled by your Passwordstate Security Administrator(s)"

                End If

                If Session("ImpersonatingUser") = "True" Then

                    RadMenu1.FindItemByText("Download Document").Enabled = False
                    RadMenu1.FindItemByText("Upload Updated Document").Enabled = False
                    RadMenu1.FindItemByText("Edit Properties").Enabled = False
                    RadMenu1.FindItemByText("Delete").Enabled = False

                    RadMenu1.FindItemByText("Download Document").ToolTip = "You cannot use this feature when impersonating another user's account."
                    RadMenu1.FindItemByText("Upload Updated Document").ToolTip = "You cannot use this feature when impersonating another user's account."
                    RadMenu1.FindItemByText("Edit Properties").ToolTip = "You cannot use this feature when impersonating another user's account."
                    RadMenu1.FindItemByText("Delete").ToolTip = "You cannot use this feature when impersonating another user's account."

                End If

                ' Locks every menu item, including Download Document, but sets no tooltip, so
                ' earlier tooltips remain.
                If Session("PassiveNode") = True Then
                    RadMenu1.FindItemByText("Edit Properties").Enabled = False
                    RadMenu1.FindItemByText("Delete").Enabled = False
                    RadMenu1.FindItemByText("Download Document").Enabled = False
                    RadMenu1.FindItemByText("Upload Updated Document").Enabled = False
                End If

            End If

        Catch ex As Exception
            ' Exceptions whose message mentions an invalid 'Date' send the user to the date error
            ' page; all others are logged to the session and the debug log.
            If ex.Message.Contains("'Date' is not valid") Then
                Response.Redirect("/error/dateerror.aspx")
            Else
                HttpContext.Current.Session("ErrorCode") = ex.Message.ToString()
                HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString()
                Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString() & ", StackTrace = " & ex.StackTrace.ToString(), "Error")
            End If

        End Try

    End Sub

    ''' <summary>
    ''' Does the same job for external link rows, using LinkID and Description as data keys. There
    ''' is no AllowDocuments check here, because that flag covers documents only.
    ''' </summary>
    Protected Sub RadGrid2_ItemDataBound(ByVal sender As Object, ByVal e As GridItemEventArgs) Handles RadGrid2.ItemDataBound
        Try

            If TypeOf e.Item Is GridDataItem Then

                Dim item As GridDataItem = TryCast(e.Item, GridDataItem)
                Dim RadMenu2 As RadMenu = CType(e.Item.FindControl("RadMenu2"), RadMenu)
                Dim LinkID As String = item.OwnerTableView.DataKeyValues(item.ItemIndex)("LinkID").ToString()
                Dim URLDescription As String = item.OwnerTableView.DataKeyValues(item.ItemIndex)("Description").ToString()
                ' Builds the value that RadMenu2_ItemClick splits; only the LinkID part is read
                ' there.
                Dim strValue As String = LinkID & "¿" & URLDescription

                RadMenu2.FindItemByText("Edit Properties").Value = strValue
                RadMenu2.FindItemByText("Delete").Value = strValue

                If Session("HostDocLinkPermissions") = "False" Then

                    RadMenu2.FindItemByText("Edit Properties").Enabled = False
                    RadMenu2.FindItemByText("Delete").Enabled = False
                    RadMenu2.FindItemByText("Edit Properties").ToolTip = "You do not have the appropriate permissions to this Folder for this feature."
                    RadMenu2.FindItemByText("Delete").ToolTip = "You do not have the appropriate permissions to this Folder for this feature."

                End If

                If Session("RemoteSiteLicensesExpired") = "True" And Session("SiteID") <> "0" Then

                    RadMenu2.FindItemByText("Edit Properties").Enabled = False
                    RadMenu2.FindItemByText("Delete").Enabled = False
                    RadMenu2.FindItemByText("Edit Properties").ToolTip = "Your license subscription for this feature has expired."
                    RadMenu2.FindItemByText("Delete").ToolTip = "Your license subscription for this feature has expired."

                End If

                If Session("ImpersonatingUser") = "True" Then

                    RadMenu2.FindItemByText("Edit Properties").Enabled = False
                    RadMenu2.FindItemByText("Delete").Enabled = False
                    RadMenu2.FindItemByText("Edit Properties").ToolTip = "You cannot use this feature when impersonating another user's account."
                    RadMenu2.FindItemByText("Delete").ToolTip = "You cannot use this feature when impersonating another user's account."

                End If

                ' The passive node block sets no tooltip, so any earlier reason stays visible.
                If Session("PassiveNode") = True Then
                    RadMenu2.FindItemByText("Edit Properties").Enabled = False
                    RadMenu2.FindItemByText("Delete").Enabled = False
                End If

            End If

        Catch ex As Exception
            If ex.Message.Contains("'Date' is not valid") Then
                Response.Redirect("/error/dateerror.aspx")
            Else
                HttpContext.Current.Session("ErrorCode") = ex.Message.ToString()
                HttpContext.Current.Session("stacktrace") = ex.StackTrace.ToString()
                Common.AddDebugInfoData("General Error", "Error Code = " & ex.Message.ToString() & ", StackTrace = " & ex.StackTrace.ToString(), "Error")
            End If

        End Try

    End Sub

#End Region

#Region "Button Events"

    ''' <summary>
    ''' Clears NavigatedFrom and passes the ScreenWidth query value on to the edit page.
    ''' </summary>
    Protected Sub EditPropertiesButton_Click(sender As Object, e As EventArgs) Handles EditPropertiesButton.Click
        Session("NavigatedFrom") = ""
        Response.Redirect("editfolder.aspx?ScreenWidth=" & Request.QueryString("ScreenWidth"))
    End Sub

    Protected Sub EditGuideButton_Click(sender As Object, e As EventArgs) Handles EditGuideButton.Click
        Session("NavigatedFrom") = ""
        ' Opens the same edit page as Edit Properties, with EditGuide=True added to the query
        ' string.
        Response.Redirect("editfolder.aspx?EditGuide=True&ScreenWidth=" & Request.QueryString("ScreenWidth"))
    End Sub

    Protected Sub ViewPermissionsButton_Click(sender As Object, e As EventArgs) Handles ViewPermissionsButton.Click
        Response.Redirect("/hosts/viewpermissions.aspx")
    End Sub

    ''' <summary>
    ''' Reads the document details the client put in the hidden field, splits them on "¿", and
    ''' stores the first part as the document ID. The client script then opens the document in a new
    ''' tab.
    ''' </summary>
    Sub OpenDocument(sender As Object, e As EventArgs)

        Dim words As String() = hiddenDocumentProperties.Value.ToString().Split(New Char() {"¿"c})
        Dim DocumentName As String = words(0)
        Session("DocumentID") = words(0)
        Session("DocumentType") = "Folder"

        Dim strJavaScript As String = "openInNewTab();"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "CloseWindow", strJavaScript.ToString, True)

    End Sub

    ''' <summary>
    ''' Streams the document chosen earlier (Session("DocumentID")) to the browser as an attachment
    ''' and records an audit entry first. It depends on a menu action having stored the ID.
    ''' </summary>
    Sub DownloadDocument(sender As Object, e As EventArgs)

        Dim dt As DataTable = New DataTable
        Dim DocumentID As String = Session("DocumentID")

        dt = Document.QueryHostFolderDocument(DocumentID)

        If dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodBase.GetCurrentMethod.Name.ToString()
            ' An empty result records the page and method name in FunctionCall before redirecting
            ' to the not-found page.
            Response.Redirect("/error/recordnotfound.aspx", False)
        Else
            Dim drow As DataRow

            For Each drow In dt.Rows

                ' The audit entry is written before any content is sent, naming the user, the
                ' document and the host folder.
                Audit.AddHostAuditing("Document Viewed", HttpContext.Current.Session("FirstName") & " " & HttpContext.Current.Session("Surname") & " (" & HttpContext.Current.Session("UserID") & ") downloaded the document '" & drow("DocumentName") & "' from the Host Folder '" & Session("HostName") & "'.", 0, 0, Session("HostID"))

                ' Clears anything already buffered so that only the file bytes and the attachment
                ' header go out.
                Response.Clear()
                Response.Buffer = true
                Response.AddHeader("Content-Disposition", "attachment; filename=""" + drow("DocumentName") + """")

                Dim is_html_file As Boolean = False
                ' Files that the shared check reports as HTML-type are run through HtmlSanitizer
                ' before being written; all other files are written as stored.
                is_html_file = Common.CheckIfHTMLTypeFile(drow("DocumentName").ToString())

                If is_html_file = True Then
                    Dim sanitizer As New Ganss.XSS.HtmlSanitizer()
                    ' The content is turned into bytes with Encoding.Default, which is the
                    ' system's default code page, not a fixed encoding.
                    Response.BinaryWrite( System.Text.Encoding.Default.GetBytes(sanitizer.Sanitize(drow("DocumentContent"))) )
                Else
                    Response.BinaryWrite(System.Text.Encoding.Default.GetBytes(drow("DocumentContent")))
                End If

                ' Response.End stops the request here, so at most one row is ever sent.
                Response.End()
                Response.Flush()

            Next
        End If

        dt.Dispose()

    End Sub

#End Region

    ''' <summary>
    ''' Removes the expand control from rows whose nested view has an empty Label1, so only rows
    ''' with detail text can be expanded. It then shows or hides the DocumentID column.
    ''' </summary>
    Protected Sub RadGrid1_PreRender(sender As Object, e As EventArgs) Handles RadGrid1.PreRender

        Dim MasterTableView0 As GridTableView = CType(RadGrid1.MasterTableView, GridTableView)

        Dim CollapsedItems() As GridItem = MasterTableView0.GetItems(GridItemType.NestedView)

        Dim strutureName As GridItem
        Dim l As Label
        Dim CollapsedNestedTable As GridNestedViewItem
        Dim cell As TableCell
        Dim cellexpColumn As GridDataItem

        For Each strutureName In CollapsedItems
            CollapsedNestedTable = CType(strutureName, GridNestedViewItem)
            l = CType(CollapsedNestedTable.FindControl("Label1"), Label)

            If l.Text = "" Then
                cellexpColumn = CollapsedNestedTable.ParentItem
                cell = cellexpColumn("ExpandColumn")
                cell.Controls.Clear()
            End If
        Next

        ' The same ShowPasswordListIDs setting also controls whether the document ID column shows
        ' here.
        If Session("ShowPasswordListIDs") = True Then
            RadGrid1.MasterTableView.GetColumn("DocumentID").Visible = True
        Else
            RadGrid1.MasterTableView.GetColumn("DocumentID").Visible = False
        End If

    End Sub

#Region " Grid Layout Actions Code "

    ''' <summary>
    ''' Applies and saves the chosen layout for the documents grid. "0" turns paging off so all rows
    ''' show. "Save" keeps the current page size and saves it. Any other value is read as a page
    ''' size; for example, "25" turns paging on with 25 rows. A non-numeric value other than "Save"
    ''' would make CInt throw.
    ''' </summary>
    Protected Sub GridActionsComboBox_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox.SelectedIndexChanged

        Dim gridViewSelected As String = GridActionsComboBox.SelectedValue

        If gridViewSelected = "0" Then
            RadGrid1.AllowPaging = False
        Else
            If gridViewSelected <> "Save" Then
                RadGrid1.AllowPaging = True
                RadGrid1.PageSize = CInt(gridViewSelected)
            Else
                ' The current page size is stored as text so that SaveGridSettings gets the size
                ' that is in effect.
                gridViewSelected = RadGrid1.PageSize
            End If
        End If

        ' Saves under the same name that Page_Load passes to LoadGridSettings, so the layout is
        ' restored on the next visit.
        GridSetting.SaveGridSettings("HostFolderDocuments", Session("ScreenResolution"), RadGrid1, gridViewSelected)

        ' Returns to the first page, since the old page index may not exist with the new page
        ' size, then resets the combo box to its prompt text.
        RadGrid1.CurrentPageIndex = 0
        RadGrid1.Rebind()
        GridActionsComboBox.SelectedValue = "Grid Layout Actions..."

        Dim strJavaScript As String = "displayPopupMessage('Grid Settings Successfully Saved.');"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "runJavaScript", strJavaScript.ToString, True)

    End Sub

    ''' <summary>
    ''' Does the same for the external links grid, saving under HostFolderExternalLinks.
    ''' </summary>
    Protected Sub GridActionsComboBox2_SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs) Handles GridActionsComboBox2.SelectedIndexChanged

        Dim gridViewSelected As String = GridActionsComboBox2.SelectedValue

        If gridViewSelected = "0" Then
            RadGrid2.AllowPaging = False
        Else

            If gridViewSelected <> "Save" Then
                RadGrid2.AllowPaging = True
                RadGrid2.PageSize = CInt(gridViewSelected)
            Else
                gridViewSelected = RadGrid2.PageSize
            End If

        End If

        GridSetting.SaveGridSettings("HostFolderExternalLinks", Session("ScreenResolution"), RadGrid2, gridViewSelected)

        RadGrid2.CurrentPageIndex = 0
        RadGrid2.Rebind()
        GridActionsComboBox2.SelectedValue = "Grid Layout Actions..."

        Dim strJavaScript As String = "displayPopupMessage('Grid Settings Successfully Saved.');"
        ScriptManager.RegisterStartupScript(Me, Me.GetType(), "runJavaScript", strJavaScript.ToString, True)

    End Sub

#End Region

    ''' <summary>
    ''' Sets both feature flags to "False" first, then sets each to "True" only if a row's Feature
    ''' matches its exact name. An empty result leaves both features locked.
    ''' </summary>
    Sub QueryHostFeaturePermissions()

        Session("HostDocLinkPermissions") = "False"
        Session("HostFolderPermissions") = "False"

        Dim dt As DataTable = New DataTable
        dt = FeaturePermission.QueryAllFeaturesAccess()
        Dim drow As DataRow
 
        For Each drow In dt.Rows

            If drow("Feature") = "Host Document and External Link Permissions" Then
                Session("HostDocLinkPermissions") = "True"
            End If 
 
            If drow("Feature") = "Hosts Folder Permissions" Then
                Session("HostFolderPermissions") = "True"
            End If

        Next

        dt.Dispose()


    End Sub

    Private Sub RemoveHostsButton_Click(sender As Object, e As EventArgs) Handles RemoveHostsButton.Click
        ' Removes every host from the folder identified by Session("HostID").
        Host.RemoveAllHostsFromFolder(Session("HostID"))
    End Sub

    Private Sub DeleteButton_Click(sender As Object, e As EventArgs) Handles DeleteButton.Click
        ' Deletes the folder, passing its ID and the name that PopulateFields stored in the
        ' session.
        Host.DeleteHostFolder(Session("HostID"), Session("HostName"))
    End Sub

    Private Sub AddHostsButton_Click(sender As Object, e As EventArgs) Handles AddHostsButton.Click
        Response.Redirect("/hosts/addhoststofolder.aspx")
    End Sub

End Class
