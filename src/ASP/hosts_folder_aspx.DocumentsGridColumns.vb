Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class hosts_folder_aspx
    Inherits Global.hosts_folder

    '''<summary>
    '''__BuildControlImage2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlImage2() As Global.System.Web.UI.WebControls.Image
        ' Builds the copy-icon image that sits beside the "Documents" heading; it is the only
        ' control in this set stored in a page field.
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image()
        ' Assigning the page field before configuring lets code-behind reach this image through
        ' Image2 by the time the page's own events run.
        Me.Image2 = ctrl
        ' The stylesheet theme is applied before any property is set, so the explicit ID, URL,
        ' alignment and style below override theme values rather than being overwritten by them.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image2"
        ctrl.ImageUrl = "~/images/black-copy-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        ' Setting the style through IAttributeAccessor writes it as a raw HTML attribute, so the
        ' 3px left padding renders exactly as written and is not merged into a Style object.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 3px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26416, 127, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control78() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Static markup that finishes the heading text with a non-breaking space plus "Documents"
        ' and closes two nested div elements; changing it alters the page's element nesting, not
        ' just spacing.
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;Documents" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26543, 179, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control79 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control79() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace-only literal; it keeps the rendered markup's line breaks and indentation and
        ' has no visual effect.
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                 ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26779, 53, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control84() As Global.System.Web.UI.LiteralControl
        ' Leading whitespace for the Actions cell template, added to each row before the menu.
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        ' Controls created inside a row template get TemplateControl set to this page explicitly,
        ' so relative paths and Eval calls resolve against the page.
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27666, 70, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control89 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control89() As Global.Telerik.Web.UI.RadMenuItem
        ' First of four action entries under the row's drop-down menu; each shares the same focus
        ' class, pointer cursor and 16px black icon pattern, differing only in text and image.
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Delete"
        ctrl.ImageUrl = "~/images/black-delete-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 28760, 130, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control90() As Global.Telerik.Web.UI.RadMenuItem
        ' Second action entry, for downloading the row's document.
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Download Document"
        ctrl.ImageUrl = "~/images/black-download-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 28976, 143, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control91 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control91() As Global.Telerik.Web.UI.RadMenuItem
        ' Third action entry, for editing the row's document properties.
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Edit Properties"
        ctrl.ImageUrl = "~/images/black-edit-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 29205, 137, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control92 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control92() As Global.Telerik.Web.UI.RadMenuItem
        ' Fourth action entry, for uploading a replacement for the row's document.
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Upload Updated Document"
        ctrl.ImageUrl = "~/images/black-upload-16.png"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 29512, 147, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control88 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control88(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        ' Fills the root item's child collection; the Add order fixes the on-screen order as
        ' Delete, Download Document, Edit Properties, Upload Updated Document.
        Dim subCtrl As Global.Telerik.Web.UI.RadMenuItem

        subCtrl = Me.__BuildControl__control89
        __ctrl.Add(subCtrl)

        subCtrl = Me.__BuildControl__control90
        __ctrl.Add(subCtrl)

        subCtrl = Me.__BuildControl__control91
        __ctrl.Add(subCtrl)

        subCtrl = Me.__BuildControl__control92
        __ctrl.Add(subCtrl)

    End Sub

    '''<summary>
    '''__BuildControl__control87 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control87() As Global.Telerik.Web.UI.RadMenuItem
        ' Builds the single top-level menu item shown in each row as an action icon, holding the
        ' four actions as its children.
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = New Global.Telerik.Web.UI.RadMenuItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' Offsets move the child group 1px right and 2px down from the icon so the drop-down lines
        ' up under the small image.
        ctrl.GroupSettings.OffsetY = 2
        ctrl.GroupSettings.OffsetX = 1
        ' With PostBack off, clicking the icon only opens its group and does not send a server
        ' round trip.
        ctrl.PostBack = False
        ' The attribute name "Style" is capitalised here; it is still written through the
        ' attribute accessor as a raw style attribute carrying height, negative top margin and
        ' pointer cursor.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        ' Three image URLs give the icon distinct normal, hover and expanded looks, so the user
        ' sees when the group is open.
        ctrl.ImageUrl = "~/images/action3.png"
        ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        ' Of the five items, only this root sets a Value, which lets click handling tell the icon
        ' apart from the four action entries.
        ctrl.Value = "RootMenu"
        ' Children are built after the root's own properties are set and go straight into its
        ' Items collection.
        Me.__BuildControl__control88(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 28295, 1554, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control86(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        ' The menu's top-level collection holds just the one root item.
        Dim subCtrl As Global.Telerik.Web.UI.RadMenuItem

        subCtrl = Me.__BuildControl__control87
        __ctrl.Add(subCtrl)

    End Sub

    '''<summary>
    '''__BuildControl__control85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control85() As Global.Telerik.Web.UI.RadMenu
        ' Builds the per-row menu control; because it sits in an item template, every grid row
        ' gets its own instance with the ID RadMenu1, and the row's naming container keeps the
        ' rendered ids distinct.
        Dim ctrl As Global.Telerik.Web.UI.RadMenu

        ctrl = New Global.Telerik.Web.UI.RadMenu()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMenu1"
        ' The Metro skin is chosen, but the border, background and fore colours below are forced
        ' transparent so only the icon images show.
        ctrl.Skin = "Metro"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        ' The client-side function onGridMenuClicked runs when an item is about to be clicked in
        ' the browser, before any server ItemClick handling.
        ctrl.OnClientItemClicking = "onGridMenuClicked"
        ctrl.BorderColor = Global.System.Drawing.Color.Transparent
        ctrl.BackColor = Global.System.Drawing.Color.Transparent
        ctrl.ForeColor = Global.System.Drawing.Color.Transparent
        ' ClickToOpen makes the group open only on click, not on hover, which suits a compact icon
        ' in a dense grid.
        ctrl.ClickToOpen = True
        ' Expand and collapse animations of 1 millisecond make opening and closing effectively
        ' instant.
        ctrl.ExpandAnimation.Duration = 1
        ctrl.CollapseAnimation.Duration = 1
        ' Items are added before the ItemClick handler is attached, so the menu is complete by the
        ' time events are wired.
        Me.__BuildControl__control86(ctrl.Items)

        ' Server clicks from every row's menu go to the same RadMenu1_ItemClick method, which must
        ' work out from the event which row and which item were clicked.
        AddHandler ctrl.ItemClick, New Global.Telerik.Web.UI.RadMenuEventHandler(AddressOf RadMenu1_ItemClick)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 27736, 2283, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control93 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control93() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Trailing whitespace closing the Actions cell template after the menu.
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 30019, 66, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control83(ByVal __ctrl As Global.System.Web.UI.Control)
        ' Template builder for the Actions cell: the grid calls it once per data row and passes
        ' the cell, and children are added through IParserAccessor in render order of whitespace,
        ' menu, whitespace.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim subCtrl As Global.System.Web.UI.LiteralControl
        subCtrl = Me.__BuildControl__control84
        parser.AddParsedSubObject(subCtrl)

        Dim subCtrl1 As Global.Telerik.Web.UI.RadMenu
        subCtrl1 = Me.__BuildControl__control85
        parser.AddParsedSubObject(subCtrl1)

        Dim subCtrl2 As Global.System.Web.UI.LiteralControl
        subCtrl2 = Me.__BuildControl__control93
        parser.AddParsedSubObject(subCtrl2)
    End Sub

    '''<summary>
    '''__BuildControl__control82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control82() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Defines the Actions column, whose cell content comes entirely from the template above
        ' rather than from a data field.
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        ' CompiledBindableTemplateBuilder wraps the build method so the grid can run it per row;
        ' the second argument is Nothing, so no values are extracted back from the template for
        ' two-way binding.
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control83), Nothing)
        ctrl.UniqueName = "ActionsColumn"
        ctrl.HeaderText = "Actions"
        ' Filtering is disabled because the column has no data field to filter on.
        ctrl.AllowFiltering = False
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        ' Header and item widths are both set to 60 pixels so the header and body cells stay
        ' aligned.
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(60.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(60.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control96 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control96() As Global.System.Web.UI.DataBoundLiteralControl
        ' Builds the bound text for the DocumentID cell; the (1, 1) sizes give one static slot and
        ' one bound slot, and only the bound slot is ever filled.
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        ctrl.TemplateControl = Me
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control96
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 30719, 23, False})
        Return ctrl
    End Function

    '''<summary>
    '''__DataBind__control96 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control96(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.DataBoundLiteralControl
        Dim container As Global.Telerik.Web.UI.GridItem

        control = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        container = CType(control.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' Eval reads DocumentID from the row currently being bound and formats it with the current
        ' culture; for a row with DocumentID 42 the cell text is "42".
        control.SetDataBoundString(0, Global.System.Convert.ToString(Eval("DocumentID"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control95 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control95(ByVal __ctrl As Global.System.Web.UI.Control)
        ' Template builder for the DocumentID cell, holding only the bound literal.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim subCtrl As Global.System.Web.UI.DataBoundLiteralControl
        subCtrl = Me.__BuildControl__control96
        parser.AddParsedSubObject(subCtrl)
    End Sub

    '''<summary>
    '''__BuildControl__control97 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control97(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)
    End Sub

    '''<summary>
    '''__BuildControl__control94 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control94() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Defines the DocumentID column, bound, sortable and typed as Integer so filtering and
        ' sorting compare numbers rather than text.
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control95), Nothing)
        ctrl.DataField = "DocumentID"
        ctrl.UniqueName = "DocumentID"
        ctrl.SortExpression = "DocumentID"
        ctrl.HeaderText = "DocumentID"
        ctrl.DataType = GetType(Integer)
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(90.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(90.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ' Header and item text use RGB 255, 51, 51, a red; because the column is hidden below,
        ' this shows only if Visible is turned on elsewhere.
        ctrl.HeaderStyle.ForeColor = Global.System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        ctrl.ItemStyle.ForeColor = Global.System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(51, Byte), Integer))
        ' The column is hidden, yet its template still binds each row, so the ID stays available
        ' to server code working with the grid while users never see it.
        ctrl.Visible = False
        ' The item-style hook receives the column's ItemStyle but applies nothing further to it.
        Me.__BuildControl__control97(ctrl.ItemStyle)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control100 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control100() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace before the file-type icon in the Document Name cell.
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31298, 66, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control101 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control101() As Global.System.Web.UI.WebControls.Image
        ' Builds the small file-type icon shown before each document name; its ImageUrl is left
        ' unset here and only filled during data binding.
        Dim ctrl As Global.System.Web.UI.WebControls.Image

        ctrl = New Global.System.Web.UI.WebControls.Image()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DocumentImage"
        ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The inline 14px size and -1px bottom margin keep the icon level with the link text next
        ' to it.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-bottom: -1px; width: 14px; height: 14px;")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control101
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31364, 212, False})
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control101 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control101(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.WebControls.Image
        Dim container As Global.Telerik.Web.UI.GridItem

        control = CType(sender, Global.System.Web.UI.WebControls.Image)
        container = CType(control.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' The row's DocumentName is cast to String and passed to ReturnFileTypeImage, and whatever
        ' that returns becomes the icon URL, so the icon follows the document's name rather than
        ' any stored type.
        control.ImageUrl = Global.System.Convert.ToString(Passwordstate.Common.ReturnFileTypeImage(CType(Eval("DocumentName"), String)), Global.System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control102 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control102() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace between the icon and the document link.
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31576, 66, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control104 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control104() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Bound literal holding the link's visible text; unlike most template controls here it
        ' does not set TemplateControl, and its one bound slot is filled during binding.
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control104
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31847, 50, False})
        Return ctrl
    End Function

    '''<summary>
    '''__DataBind__control104 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control104(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.DataBoundLiteralControl
        Dim container As Global.Telerik.Web.UI.GridItem

        control = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        container = CType(control.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' The name is HTML-encoded before display, so a name such as "a<b.txt" renders as the
        ' literal text instead of being read as markup.
        control.SetDataBoundString(0, Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Eval("DocumentName")), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control103 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control103() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the clickable document name in each row; its text comes from the child literal,
        ' and the row's document ID is attached to it as an attribute during binding.
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton

        ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "LinkButton1"
        ctrl.CssClass = "GridHyperlink"
        ' The client script receives the link's own element id and then returns false, which
        ' cancels the link's default postback, so clicking a name never reaches the server through
        ' this button.
        ctrl.OnClientClick = "initiateOpenDocument(this.id); return false;"
        Dim subCtrl As Global.System.Web.UI.DataBoundLiteralControl
        subCtrl = Me.__BuildControl__control104
        ' The bound literal is added as the link's child, so its text becomes the anchor's
        ' content.
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(subCtrl)
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBinding__control103
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31642, 272, False})
        Return ctrl
    End Function

    '''<summary>
    '''__DataBinding__control103 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control103(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.WebControls.LinkButton
        Dim container As Global.Telerik.Web.UI.GridItem

        control = CType(sender, Global.System.Web.UI.WebControls.LinkButton)
        container = CType(control.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' Writes a "hiddenValues" attribute in the form ID, "¿", then an empty second field; for
        ' DocumentID 42 the attribute is "42¿", so a reader of it must split on "¿" and allow an
        ' empty second part.
        CType(control, Global.System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Global.System.Convert.ToString(String.Format("{0}¿{1}", Eval("DocumentID"), ""), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control105 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control105() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl

        ' Whitespace that closes the Document Name cell after the link.
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 31914, 108, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control99 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control99(ByVal __ctrl As Global.System.Web.UI.Control)
        ' Template builder for the Document Name cell, adding children in render order of space,
        ' icon, space, link, space, so the icon always precedes the name.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim subCtrl As Global.System.Web.UI.LiteralControl
        subCtrl = Me.__BuildControl__control100
        parser.AddParsedSubObject(subCtrl)

        Dim subCtrl1 As Global.System.Web.UI.WebControls.Image
        subCtrl1 = Me.__BuildControl__control101
        parser.AddParsedSubObject(subCtrl1)

        Dim subCtrl2 As Global.System.Web.UI.LiteralControl
        subCtrl2 = Me.__BuildControl__control102
        parser.AddParsedSubObject(subCtrl2)

        Dim subCtrl3 As Global.System.Web.UI.WebControls.LinkButton
        subCtrl3 = Me.__BuildControl__control103
        parser.AddParsedSubObject(subCtrl3)

        Dim subCtrl4 As Global.System.Web.UI.LiteralControl
        subCtrl4 = Me.__BuildControl__control105
        parser.AddParsedSubObject(subCtrl4)
    End Sub

    '''<summary>
    '''__BuildControl__control98 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control98() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Defines the Document Name column, whose cell shows an icon and link while sorting and
        ' filtering still work on the DocumentName field.
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control99), Nothing)
        ctrl.DataField = "DocumentName"
        ctrl.UniqueName = "DocumentName"
        ctrl.SortExpression = "DocumentName"
        ctrl.HeaderText = "Document Name"
        ctrl.DataType = GetType(String)
        ' AutoPostBackOnFilter posts back as soon as the filter text changes, and Contains makes
        ' the filter match names that include the typed text anywhere.
        ctrl.AutoPostBackOnFilter = True
        ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control108 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control108() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' The (2, 1) sizes give two static slots and one bound slot; rendering interleaves them as
        ' static 0, bound 0, static 1, so the description sits between the two whitespace strings.
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                ")
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control108
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 32554, 255, False})
        Return ctrl
    End Function

    '''<summary>
    '''__DataBind__control108 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control108(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        Dim control As Global.System.Web.UI.DataBoundLiteralControl
        Dim container As Global.Telerik.Web.UI.GridItem

        control = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        container = CType(control.BindingContainer, Global.Telerik.Web.UI.GridItem)
        ' The description is HTML-encoded and tested against the empty string; an empty
        ' description yields "&nbsp;" so the cell keeps its height, otherwise the encoded text is
        ' shown. IIf evaluates both branches, so both the container.DataItem lookup and the Eval
        ' lookup always run.
        control.SetDataBoundString(0, Global.System.Convert.ToString(Global.Microsoft.VisualBasic.IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(container.DataItem, "DocumentDescription").ToString()) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Eval("DocumentDescription").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control107 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control107(ByVal __ctrl As Global.System.Web.UI.Control)
        ' Template builder for the Description cell, holding only the bound literal.
        Dim parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim subCtrl As Global.System.Web.UI.DataBoundLiteralControl
        subCtrl = Me.__BuildControl__control108
        parser.AddParsedSubObject(subCtrl)
    End Sub

    '''<summary>
    '''__BuildControl__control106 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control106() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Defines the Description column, left-aligned in header and body, with the same
        ' post-on-change Contains filter as Document Name.
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn

        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control107), Nothing)
        ctrl.UniqueName = "DocumentDescription"
        ctrl.DataField = "DocumentDescription"
        ctrl.SortExpression = "DocumentDescription"
        ctrl.HeaderText = "Description"
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        ctrl.AutoPostBackOnFilter = True
        ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control109 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control109() As Global.Telerik.Web.UI.GridDateTimeColumn
        ' Defines the Modified column as a date column bound to "Modified" with no template, so
        ' the grid formats the value itself.
        Dim ctrl As Global.Telerik.Web.UI.GridDateTimeColumn

        ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn()
        ctrl.DataField = "Modified"
        ctrl.HeaderText = "Modified"
        ctrl.SortExpression = "Modified"
        ctrl.UniqueName = "Modified"
        ctrl.DataType = GetType(Date)
        ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(130.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(130.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The 100-pixel filter box is narrower than the 130-pixel column, which leaves room for
        ' the filter controls beside it within the cell.
        ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Filtering is switched on for this column, unlike the Actions column.
        ctrl.AllowFiltering = True
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control112() As Global.System.Web.UI.DataBoundLiteralControl
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ' Same two-static, one-bound layout as the Description literal; here the second static
        ' string starts with extra spaces before its line break.
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        ctrl.TemplateControl = Me
        ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        ctrl.SetStaticString(1, "                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                ")
        ' Its bound value is supplied by __DataBind__control112 when the row binds.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control112
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 33737, 331, False})
        Return ctrl
    End Function

End Class
End Namespace
