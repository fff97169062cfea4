Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class hosts_folder_aspx
    Inherits Global.hosts_folder

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control172(ByVal __ctrl As TableItemStyle)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As GridTemplateColumn
        Dim column As GridTemplateColumn = New GridTemplateColumn()
        ' Each time the grid creates a row, CompiledBindableTemplateBuilder calls
        ' __BuildControl__control170 to fill the LinkID cell. Passing Nothing as the second
        ' argument means this template extracts no values for two-way binding.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control170), Nothing)
        column.DataField = "LinkID"
        column.UniqueName = "LinkID"
        column.SortExpression = "LinkID"
        column.HeaderText = "LinkID"
        column.DataType = GetType(Integer)
        column.HeaderStyle.Width = New Unit(90.0R, UnitType.Pixel)
        column.ItemStyle.Width = New Unit(90.0R, UnitType.Pixel)
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
        ' Hiding the column removes its header and cells from the output. The column still carries
        ' the LinkID field name, sort expression and Integer type. The widths and centering above
        ' only take effect if Visible is later set to True.
        column.Visible = False
        __BuildControl__control172(column.ItemStyle)
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As DataBoundLiteralControl
        ' The (3, 2) sizes give three static pieces and two bound slots, rendered in the order
        ' static 0, bound 0, static 1, bound 1, static 2. Bound slot 0 is the encoded URL inside
        ' the href, and bound slot 1 is the visible link text before the closing </a>.
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        ' The href is a javascript: URL that passes the row's URL to the client function
        ' MM_openBrWindow as a single-quoted string. Slot 0 must therefore be valid inside both a
        ' JavaScript string and a double-quoted HTML attribute.
        literal.SetStaticString(0, vbCrLf & "                                                                    <a href=""javascript: MM_openBrWindow('")
        ' The onmouseover handler sets window.status to an empty string and returns true, so
        ' hovering shows no status text for the link.
        literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                                        ")
        literal.SetStaticString(2, "</a>" & vbCrLf & "                                                                ")
        ' Both bound slots are filled only when this literal's DataBinding event fires, which
        ' happens when the grid binds the row that owns it.
        AddHandler literal.DataBinding, AddressOf __DataBind__control175
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 46755, 503, False})
        Return literal
    End Function

    ''' <summary>
    ''' Runs once per bound row. It reads the URL from the current row and writes both bound slots
    ''' of that row's literal. The BindingContainer cast assumes the literal sits inside a GridItem
    ''' template.
    ''' </summary>
    Public Sub __DataBind__control175(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, GridItem)
        ' Convert.ToString returns an empty string for Nothing or DBNull. A row with no URL
        ' therefore yields a harmless empty href argument instead of an exception.
        Dim url As String = Convert.ToString(Me.Eval("URL"), CultureInfo.CurrentCulture)
        target.SetDataBoundString(0, HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(url).Replace("%", "%25")))
        ' The link text is the HTML-encoded URL. When the encoded value is empty, the text is
        ' &nbsp; so the cell keeps content. DBNull.ToString() returns an empty string, so DBNull
        ' rows also show &nbsp;. IIf is a function, so both branches are evaluated for every row,
        ' including the HtmlEncode of Me.Eval("URL").
        target.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("URL"))), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Used as the URL column's template build method. Each call creates a fresh literal with its
    ''' own DataBinding handler and adds it to the row's cell container, so rows never share bound
    ''' text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control174(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control175()
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Builds the URL column as a left-aligned template column. Filtering applies
    ''' CurrentFilterFunction Contains, and because AutoPostBackOnFilter is True, the filter is
    ''' applied when the filter box posts back, without choosing a function from the filter menu.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As GridTemplateColumn
        Dim column As GridTemplateColumn = New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control174), Nothing)
        column.UniqueName = "URL"
        column.DataField = "URL"
        column.SortExpression = "URL"
        column.HeaderText = "URL"
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As DataBoundLiteralControl
        ' The (2, 1) sizes give whitespace, then one bound slot for the description text, then
        ' whitespace.
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                                ")
        literal.SetStaticString(1, "                                        " & vbCrLf & "                                                                ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control178
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 47795, 235, False})
        Return literal
    End Function

    ''' <summary>
    ''' Writes the HTML-encoded description for the row, or &amp;nbsp; when it is empty. For
    ''' example, "A &amp; B" renders as "A &amp;amp; B". A DBNull description turns into an empty
    ''' string through ToString and so also renders as &amp;nbsp;. As on the URL cell, IIf evaluates
    ''' both branches.
    ''' </summary>
    Public Sub __DataBind__control178(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(target.BindingContainer, GridItem)
        target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Description").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Template build method for the Description column. It works like the URL template: it adds
    ''' one new data-bound literal per row container.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control177(ByVal __ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control178()
        Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
        parser.AddParsedSubObject(literal)
    End Sub

    ''' <summary>
    ''' Builds the Description column as a String-typed template column filtered with Contains.
    ''' Unlike the URL column, it sets no header or item alignment, so the grid's defaults apply.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As GridTemplateColumn
        Dim column As GridTemplateColumn = New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control177), Nothing)
        column.DataField = "Description"
        column.UniqueName = "Description"
        column.SortExpression = "Description"
        column.HeaderText = "Description"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    ''' <summary>
    ''' The order of the Add calls sets the default column order. The column from
    ''' __BuildControl__control159 comes first, then the hidden LinkID column, then URL, then
    ''' Description. AutoGenerateColumns is False, so only these columns appear.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control158(ByVal __ctrl As GridColumnCollection)
        Dim firstColumn As GridTemplateColumn = __BuildControl__control159()
        __ctrl.Add(firstColumn)
        Dim linkIdColumn As GridTemplateColumn = __BuildControl__control169()
        __ctrl.Add(linkIdColumn)
        Dim urlColumn As GridTemplateColumn = __BuildControl__control173()
        __ctrl.Add(urlColumn)
        Dim descriptionColumn As GridTemplateColumn = __BuildControl__control176()
        __ctrl.Add(descriptionColumn)
    End Sub

    ''' <summary>
    ''' DataKeyNames keeps the LinkID and Description values per row on the server.
    ''' ClientDataKeyNames exposes the same values to client-side grid script. Each name has to
    ''' exist as a field in whatever data the grid is bound to.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control157(ByVal __ctrl As GridTableView)
        __ctrl.DataKeyNames = New String() {"LinkID", "Description"}
        __ctrl.ClientDataKeyNames = New String() {"LinkID", "Description"}
        ' NextPrev mode shows only previous and next buttons, not numbered page links.
        __ctrl.PagerStyle.Mode = GridPagerMode.NextPrev
        __BuildControl__control158(__ctrl.Columns)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control179(ByVal __ctrl As GridGroupingSettings)
        __ctrl.CaseSensitive = False
    End Sub

    ''' <summary>
    ''' Rows cannot be selected by clicking, so client-side selection events never see a selected
    ''' row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control181(ByVal __ctrl As GridSelecting)
        __ctrl.AllowRowSelect = False
    End Sub

    ''' <summary>
    ''' Users can drag column borders and use resize-to-fit, but cannot resize rows. The grid's
    ''' overall width stays fixed when a column changes, and cell content is not clipped. The new
    ''' width is applied when the drag ends rather than continuously.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control182(ByVal __ctrl As GridResizing)
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    ''' <summary>
    ''' Columns can be reordered, but ReorderColumnsOnClient is False, so a reorder goes through a
    ''' postback. The Reorder method moves the dragged column into place instead of swapping it with
    ''' the target. Hovered rows get the hover style.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control180(ByVal __ctrl As GridClientSettings)
        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        __BuildControl__control181(__ctrl.Selecting)
        __BuildControl__control182(__ctrl.Resizing)
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control184(ByVal __ctrl As AnimationSettings)
        ' The filter menu closes with an OutQuint easing curve over 200 milliseconds.
        __ctrl.Type = AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control183(ByVal __ctrl As GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        __BuildControl__control184(__ctrl.CollapseAnimation)
    End Sub

    ''' <summary>
    ''' Assigns the grid to the RadGrid2 field before configuring it, so page code reaches this same
    ''' instance. It turns on paging at 10 rows per page and sorting, then hands each settings
    ''' object to its builder. The SetAttribute call only adds an AllowColumnResize entry to the
    ''' grid's attribute collection; column resizing itself comes from ClientSettings.Resizing. With
    ''' EnableLinqExpressions False, the grid produces its filter expressions in the non-LINQ string
    ''' form.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid2() As RadGrid
        Dim grid As RadGrid = New RadGrid()
        RadGrid2 = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "RadGrid2"
        grid.AllowPaging = True
        grid.AllowSorting = True
        grid.Skin = "Metro"
        grid.AutoGenerateColumns = False
        CType(grid, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        grid.PageSize = 10
        grid.ShowStatusBar = True
        grid.EnableLinqExpressions = False
        __BuildControl__control157(grid.MasterTableView)
        __BuildControl__control179(grid.GroupingSettings)
        __BuildControl__control180(grid.ClientSettings)
        __BuildControl__control183(grid.FilterMenu)
        Me.__PageInspector_SetTraceData(New Object() {grid, Nothing, 42787, 6711, False})
        Return grid
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control185() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 49498, 50, True})
        Return literal
    End Function

    ''' <summary>
    ''' Child order is render order: leading literal, grid, trailing literal. Because the grid sits
    ''' inside a RadAjaxPanel, its paging, sorting, filtering and reorder postbacks refresh only
    ''' this panel.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlExternalLinksPanel() As RadAjaxPanel
        Dim panel As RadAjaxPanel = New RadAjaxPanel()
        ExternalLinksPanel = panel
        panel.ApplyStyleSheetSkin(Me)
        panel.ID = "ExternalLinksPanel"
        Dim leadingLiteral As LiteralControl = __BuildControl__control156()
        Dim grid As RadGrid
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = CType(panel, IParserAccessor)
        parser.AddParsedSubObject(leadingLiteral)
        grid = __BuildControlRadGrid2()
        parser.AddParsedSubObject(grid)
        trailingLiteral = __BuildControl__control185()
        parser.AddParsedSubObject(trailingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 42672, 6899, False})
        Return panel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control186() As LiteralControl
        ' This literal leaves a div open with vertical margins. The literal from
        ' __BuildControl__control200 carries a closing </div>, so the two must be emitted together
        ' to keep the markup balanced.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                                                 <div style=""margin-top: 8px; margin-bottom: 10px;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 49571, 158, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("Add Link")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 49874, 8, True})
        Return literal
    End Function

    ''' <summary>
    ''' The click is handled only in the browser. OnClientClick calls AddNewExternalLink and returns
    ''' false, which cancels the LinkButton's postback. CausesValidation False also keeps the button
    ''' out of page validation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlAddLinkButton() As LinkButton
        Dim button As LinkButton = New LinkButton()
        AddLinkButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "AddLinkButton"
        button.CssClass = "stLink"
        button.CausesValidation = False
        button.OnClientClick = "AddNewExternalLink(); return false;"
        Dim literal As LiteralControl = __BuildControl__control187()
        Dim parser As IParserAccessor = CType(button, IParserAccessor)
        parser.AddParsedSubObject(literal)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 49729, 170, False})
        Return button
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As LiteralControl
        ' The &nbsp;|&nbsp; text draws a separator with non-breaking spaces around it.
        Dim literal As LiteralControl = New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 49899, 67, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 50028, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control191() As RadComboBoxItem
        ' The first item has text but no Value. It is set in italics and acts as the prompt shown
        ' before any layout action is chosen.
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Grid Layout Actions..."
        item.Font.Italic = True
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 50387, 76, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control192() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Save Grid Layout"
        ' "Save" is the only non-numeric Value. It is what separates the save action from the
        ' page-size reset items.
        item.Value = "Save"
        item.ImageUrl = "/images/black-save-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 50529, 101, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control193() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 10 Records"
        ' Each reset item carries its row count as the Value text. Here "10" matches the grid's
        ' initial PageSize of 10.
        item.Value = "10"
        item.ImageUrl = "/images/black-bars-10-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 50696, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 20 Records"
        item.Value = "20"
        item.ImageUrl = "/images/black-bars-20-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 50867, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 30 Records"
        item.Value = "30"
        item.ImageUrl = "/images/black-bars-30-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 51038, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control196() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 40 Records"
        item.Value = "40"
        item.ImageUrl = "/images/black-bars-40-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 51209, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control197() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to 50 Records"
        item.Value = "50"
        item.ImageUrl = "/images/black-bars-50-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 51380, 105, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control198() As RadComboBoxItem
        Dim item As RadComboBoxItem = New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Reset to All Records"
        ' Unlike the other reset items, "Reset to All Records" carries "0" rather than a row
        ' count.
        item.Value = "0"
        item.ImageUrl = "/images/black-bars-all-16.png"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 51551, 106, False})
        Return item
    End Function

    ''' <summary>
    ''' Items are added in display order: prompt, save, then the resets for 10, 20, 30, 40, 50 and
    ''' all records.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control190(ByVal __ctrl As RadComboBoxItemCollection)
        Dim headerItem As RadComboBoxItem = __BuildControl__control191()
        __ctrl.Add(headerItem)
        Dim saveItem As RadComboBoxItem = __BuildControl__control192()
        __ctrl.Add(saveItem)
        Dim tenItem As RadComboBoxItem = __BuildControl__control193()
        __ctrl.Add(tenItem)
        Dim twentyItem As RadComboBoxItem = __BuildControl__control194()
        __ctrl.Add(twentyItem)
        Dim thirtyItem As RadComboBoxItem = __BuildControl__control195()
        __ctrl.Add(thirtyItem)
        Dim fortyItem As RadComboBoxItem = __BuildControl__control196()
        __ctrl.Add(fortyItem)
        Dim fiftyItem As RadComboBoxItem = __BuildControl__control197()
        __ctrl.Add(fiftyItem)
        Dim allItem As RadComboBoxItem = __BuildControl__control198()
        __ctrl.Add(allItem)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActionsComboBox2() As RadComboBox
        Dim combo As RadComboBox = New RadComboBox()
        GridActionsComboBox2 = combo
        combo.ApplyStyleSheetSkin(Me)
        combo.ID = "GridActionsComboBox2"
        combo.Skin = "Metro"
        combo.Width = New Unit(160.0R, UnitType.Pixel)
        ' The client function GridActionsIndexChanging runs before the selection changes. Because
        ' Telerik's changing event can be cancelled there, that script can stop the AutoPostBack
        ' that would otherwise send the chosen Value to the server.
        combo.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        combo.AutoPostBack = True
        __BuildControl__control190(combo.Items)
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 50086, 1721, False})
        Return combo
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 51807, 54, True})
        Return literal
    End Function

    ''' <summary>
    ''' Assigns the GridActions2 field and sets the style as a raw attribute. display:inline keeps
    ''' this div, and the 160-pixel combo box inside it, on the same line as the link and separator
    ''' rather than on a new block line.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlGridActions2() As HtmlGenericControl
        Dim container As HtmlGenericControl = New HtmlGenericControl("div")
        GridActions2 = container
        container.ID = "GridActions2"
        CType(container, IAttributeAccessor).SetAttribute("style", "display:inline;")
        Dim leadingLiteral As LiteralControl = __BuildControl__control189()
        Dim combo As RadComboBox
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = CType(container, IParserAccessor)
        parser.AddParsedSubObject(leadingLiteral)
        combo = __BuildControlGridActionsComboBox2()
        parser.AddParsedSubObject(combo)
        trailingLiteral = __BuildControl__control199()
        parser.AddParsedSubObject(trailingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {container, Nothing, 49966, 1901, False})
        Return container
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As LiteralControl
        ' Closes the div opened by the literal from __BuildControl__control186, followed by
        ' indentation whitespace.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                </div>" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 51867, 102, True})
        Return literal
    End Function

End Class
End Namespace
