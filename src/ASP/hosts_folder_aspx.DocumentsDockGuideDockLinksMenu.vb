Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class hosts_folder_aspx
    Inherits Global.hosts_folder

    '''<summary>
    '''__BuildControlDocumentsDock control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDocumentsDock() As Telerik.Web.UI.RadDock
        ' Creates the dock, stores it in the DocumentsDock field so page code can reach it, and
        ' configures it. The only caller here, __BuildControl__control74, adds the returned
        ' instance to Zone3's children.
        Dim ctrl As Telerik.Web.UI.RadDock
        ctrl = New Telerik.Web.UI.RadDock()
        Me.DocumentsDock = ctrl
        ' The skin is applied first. ApplyStyleSheetSkin applies the page's style sheet theme
        ' before the explicit settings below, so each property set afterwards overrides the theme
        ' value instead of being overwritten by it.
        Me.DocumentsDock.ApplyStyleSheetSkin(Me)
        ' The dock body is not built here. The template builder calls __BuildControl__control75
        ' with the dock's content container when the dock instantiates its ContentTemplate.
        Me.DocumentsDock.ContentTemplate = New System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control75)
        Me.DocumentsDock.ID = "DocumentsDock"
        ' This is the caption shown in the dock header. It is a plain literal string, so changing
        ' it only changes what is displayed.
        Me.DocumentsDock.Title = "Recent Passwords"
        Me.DocumentsDock.Width = New System.Web.UI.WebControls.Unit(100, System.Web.UI.WebControls.UnitType.Percentage)
        ' Docked mode, no drag handle and no default commands together make the dock render fixed
        ' in its zone without header buttons. AllowedZones lists the four zone IDs, including
        ' Zone2 and Zone3 built in this class, that any move would be restricted to.
        Me.DocumentsDock.DockMode = Telerik.Web.UI.DockMode.Docked
        Me.DocumentsDock.DockHandle = Telerik.Web.UI.DockHandle.None
        Me.DocumentsDock.DefaultCommands = Telerik.Web.UI.Dock.DefaultCommands.None
        Me.DocumentsDock.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4"}
        ' ctrl and DocumentsDock are the same object, so the CssClass and style land on the dock.
        ' The style goes through IAttributeAccessor, so it is written out as a raw HTML style
        ' attribute rather than through a typed style property.
        ctrl.CssClass = "rdDisabled"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: 0px;")
        ' Registers the finished control with the page's trace helper, passing the control and
        ' fixed values unchanged. The control is returned after this call whatever the helper
        ' records.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25725, 13281, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control74(ByVal __ctrl As System.Web.UI.ControlCollection)
        ' Adds DocumentsDock as the only child of the collection it is given; Zone3 passes its own
        ' Controls collection. Each call builds a new dock and repoints the DocumentsDock field at
        ' it, so calling it twice would leave two docks in the zone and the field holding only the
        ' second.
        Dim ctrl As Telerik.Web.UI.RadDock

        ctrl = Me.__BuildControlDocumentsDock

        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControlZone3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlZone3() As Telerik.Web.UI.RadDockZone
        ' Builds Zone3, a vertical dock zone that holds DocumentsDock, and stores it in the Zone3
        ' field. __BuildControlRadDockColumn1 places it fourth among the column cell's children.
        Dim ctrl As Telerik.Web.UI.RadDockZone
        ctrl = New Telerik.Web.UI.RadDockZone()
        Me.Zone3 = ctrl
        Me.Zone3.ApplyStyleSheetSkin(Me)
        Me.Zone3.ID = "Zone3"
        Me.Zone3.Orientation = System.Web.UI.WebControls.Orientation.Vertical
        ' EnableAnimation is passed through IAttributeAccessor as the string "true", not through a
        ' typed property, so its value is text rather than a Boolean.
        CType(Me.Zone3, System.Web.UI.IAttributeAccessor).SetAttribute("EnableAnimation", "true")
        Me.Zone3.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        ' The !important z-index holds 30 against conflicting stylesheet rules. Zone2 uses the
        ' same value, so neither zone stacks above the other by this rule.
        CType(Me.Zone3, System.Web.UI.IAttributeAccessor).SetAttribute("style", "z-index: 30 !important;")
        ' Children are added only after ID and styles are set. Passing ctrl.Controls makes the
        ' dock a direct child of this zone.
        Me.__BuildControl__control74(ctrl.Controls)

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25447, 13615, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control139 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control139() As System.Web.UI.LiteralControl
        ' This whitespace-only literal is one CR LF (ChrW(13) & ChrW(10)) followed by spaces. It
        ' reproduces the markup indentation after Zone3, so the rendered HTML keeps its layout; it
        ' has no visual effect.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39062, 30, True})
        Return ctrl
    End Function

    '''<summary>
    '''RadDockColumn1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlRadDockColumn1() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the server-side table cell stored in the RadDockColumn1 field. It is created as a
        ' "td" element and top-aligned, so zones of different heights start at the cell's top
        ' edge.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Me.RadDockColumn1 = ctrl
        Me.RadDockColumn1.ID = "RadDockColumn1"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: top;")
        ' Children are added through IParserAccessor.AddParsedSubObject in markup order, and
        ' render order equals call order. Zone1 therefore renders above Zone3, and the whitespace
        ' literal renders last. Reordering these calls moves the zones on the page.
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control34)
        __parser.AddParsedSubObject(Me.__BuildControlZone1)
        __parser.AddParsedSubObject(Me.__BuildControl__control73)
        __parser.AddParsedSubObject(Me.__BuildControlZone3)
        __parser.AddParsedSubObject(Me.__BuildControl__control139)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12384, 26713, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control140() As System.Web.UI.LiteralControl
        ' Holds two CR LF pairs and then indentation spaces, so it renders as a blank line plus
        ' indentation between neighbouring markup.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39097, 32, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control141() As System.Web.UI.LiteralControl
        ' Holds one CR LF plus indentation. Like the other whitespace literals, it only preserves
        ' the source layout of the emitted HTML.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39197, 34, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control144 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control144() As System.Web.UI.LiteralControl
        ' Holds the leading whitespace of the FolderGuidesDock content. TemplateControl is set to
        ' this page because the literal is created inside a template rather than directly under
        ' the page.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39818, 46, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control145 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control145() As System.Web.UI.LiteralControl
        ' Opens markup that later literals close: a fieldset with the legend "Folder Guide", a
        ' minimum height of 253px and an inner padded div. __BuildControl__control146 closes the
        ' div and the fieldset, so the three pieces must stay in sequence inside FolderGuide_Div.
        ' Dropping either literal leaves unbalanced HTML.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                 " & _
            "<fieldset style=""width: 100%; min-height: 253px; padding: 0;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                        " & _
            "<legend class=""title"" style=""margin-left: 10px;"">Folder Guide</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                        " & _
            "<div style=""padding: 5px 10px 5px 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39936, 406, True})
        Return ctrl
    End Function

    '''<summary>
    '''FolderGuide control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlFolderGuide() As Global.System.Web.UI.WebControls.Label
        ' Builds the Label stored in the FolderGuide field and places it inside the padded div of
        ' the Folder Guide fieldset. No Text is set here, so it renders empty unless its text is
        ' assigned before rendering.
        Dim ctrl As Global.System.Web.UI.WebControls.Label
        ctrl = New Global.System.Web.UI.WebControls.Label()
        Me.FolderGuide = ctrl
        Me.FolderGuide.ApplyStyleSheetSkin(Me)
        Me.FolderGuide.ID = "FolderGuide"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40342, 55, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control146 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control146() As System.Web.UI.LiteralControl
        ' Closes the div and fieldset opened by __BuildControl__control145, then opens a 20px-high
        ' div with 8px top and 10px bottom margins. That div holds EditGuideButton and is closed
        ' by __BuildControl__control148.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                         " & _
            "</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                " & _
            "</fieldset>    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                " & _
            "<div style=""margin-top: 8px; margin-bottom: 10px; height: 20px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40397, 349, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control147 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control147() As System.Web.UI.LiteralControl
        ' The text "Edit Guide" is the only content given to EditGuideButton.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl("Edit Guide")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40841, 10, True})
        Return ctrl
    End Function

    '''<summary>
    '''EditGuideButton control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlEditGuideButton() As Global.System.Web.UI.WebControls.LinkButton
        ' Builds the LinkButton stored in EditGuideButton and styles it with the stLink class.
        ' With CausesValidation set to False, a click posts back without running page validators,
        ' so invalid input elsewhere on the page does not block it.
        Dim ctrl As Global.System.Web.UI.WebControls.LinkButton
        ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        Me.EditGuideButton = ctrl
        Me.EditGuideButton.ApplyStyleSheetSkin(Me)
        Me.EditGuideButton.ID = "EditGuideButton"
        Me.EditGuideButton.CssClass = "stLink"
        Me.EditGuideButton.CausesValidation = False
        ' The caption is added as a parsed sub-object, the same way markup content is. A
        ' LinkButton whose only content is one literal takes that literal as its text.
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control147)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40746, 122, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control148 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control148() As System.Web.UI.LiteralControl
        ' Closes the button row div opened at the end of __BuildControl__control146. The trailing
        ' spaces and CR LF only keep the indentation of the emitted HTML.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                " & _
            "</div>" & _
            "                                                                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 40868, 194, True})
        Return ctrl
    End Function

    '''<summary>
    '''FolderGuide_Div control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlFolderGuide_Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the div stored in FolderGuide_Div, which wraps the fieldset, the label and the
        ' edit link. word-break: break-all lets long unbroken guide text wrap at any character
        ' instead of overflowing the fieldset.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.FolderGuide_Div = ctrl
        ' TemplateControl is set to this page because the div is built inside the FolderGuidesDock
        ' content template rather than directly under the page.
        ctrl.TemplateControl = Me
        Me.FolderGuide_Div.ID = "FolderGuide_Div"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
        ' Adds five children in strict order: the opening markup, the label, the markup that
        ' closes the fieldset and opens the button row, the button, and the closing markup. Moving
        ' the label or the button outside this order puts it in the wrong HTML element.
        Dim __parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(Me.__BuildControl__control145)
        __parser.AddParsedSubObject(Me.__BuildControlFolderGuide)
        __parser.AddParsedSubObject(Me.__BuildControl__control146)
        __parser.AddParsedSubObject(Me.__BuildControlEditGuideButton)
        __parser.AddParsedSubObject(Me.__BuildControl__control148)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39864, 1204, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control149 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control149() As System.Web.UI.LiteralControl
        ' Trailing indentation literal for the dock content template. It is also bound to this
        ' page through TemplateControl.
        Dim ctrl As System.Web.UI.LiteralControl
        ctrl = New System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41068, 42, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control143 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control143(ByVal __ctrl As Global.System.Web.UI.Control)
        ' This is the content template body for FolderGuidesDock. The builder receives the dock's
        ' content container and parses three children into it: an indentation literal,
        ' FolderGuide_Div, and a trailing literal. Each run builds new controls and reassigns the
        ' FolderGuide, EditGuideButton and FolderGuide_Div fields.
        Dim ctrl As System.Web.UI.LiteralControl
        Dim ctrl1 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl2 As System.Web.UI.LiteralControl

        ctrl = Me.__BuildControl__control144

        ' Casts the container to IParserAccessor so the children are added exactly as markup
        ' children would be.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(ctrl)

        ctrl1 = Me.__BuildControlFolderGuide_Div

        __parser.AddParsedSubObject(ctrl1)

        ctrl2 = Me.__BuildControl__control149

        __parser.AddParsedSubObject(ctrl2)
    End Sub

    '''<summary>
    '''FolderGuidesDock control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlFolderGuidesDock() As Global.Telerik.Web.UI.RadDock
        ' Builds the dock stored in FolderGuidesDock. Its docking mode, handle, commands, allowed
        ' zones, CSS class and border match DocumentsDock; only the title "Search Hosts" and the
        ' content template, built by __BuildControl__control143, differ.
        Dim ctrl As Global.Telerik.Web.UI.RadDock
        ctrl = New Global.Telerik.Web.UI.RadDock()
        Me.FolderGuidesDock = ctrl
        Me.FolderGuidesDock.ApplyStyleSheetSkin(Me)
        ' The folder guide markup is built only when the dock instantiates this template, not when
        ' the dock itself is created.
        Me.FolderGuidesDock.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(AddressOf Me.__BuildControl__control143)
        Me.FolderGuidesDock.ID = "FolderGuidesDock"
        Me.FolderGuidesDock.Title = "Search Hosts"
        Me.FolderGuidesDock.Width = New Global.System.Web.UI.WebControls.Unit(100, Global.System.Web.UI.WebControls.UnitType.Percentage)
        Me.FolderGuidesDock.DockMode = Global.Telerik.Web.UI.DockMode.Docked
        Me.FolderGuidesDock.DockHandle = Global.Telerik.Web.UI.DockHandle.None
        Me.FolderGuidesDock.DefaultCommands = Global.Telerik.Web.UI.Dock.DefaultCommands.None
        Me.FolderGuidesDock.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4"}
        ctrl.CssClass = "rdDisabled"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: 0px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39530, 1654, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control142 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control142(ByVal __ctrl As Global.System.Web.UI.ControlCollection)
        ' Places FolderGuidesDock as the only child of the collection that Zone2 passes in.
        Dim ctrl As Global.Telerik.Web.UI.RadDock

        ctrl = Me.__BuildControlFolderGuidesDock

        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''Zone2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlZone2() As Global.Telerik.Web.UI.RadDockZone
        ' Builds Zone2 and stores it in the Zone2 field. It is configured like Zone3 except that
        ' its inline style adds vertical-align: top next to the same z-index.
        Dim ctrl As Global.Telerik.Web.UI.RadDockZone
        ctrl = New Global.Telerik.Web.UI.RadDockZone()
        Me.Zone2 = ctrl
        Me.Zone2.ApplyStyleSheetSkin(Me)
        Me.Zone2.ID = "Zone2"
        Me.Zone2.Orientation = Global.System.Web.UI.WebControls.Orientation.Vertical
        CType(Me.Zone2, System.Web.UI.IAttributeAccessor).SetAttribute("EnableAnimation", "true")
        Me.Zone2.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        CType(Me.Zone2, System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: top; z-index: 30 !important;")
        ' Fills the zone after its styling is set, so FolderGuidesDock becomes a direct child of
        ' Zone2.
        Me.__BuildControl__control142(ctrl.Controls)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 39231, 2009, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control150 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control150() As Global.System.Web.UI.LiteralControl
        ' Holds a whitespace literal made of CR LF, spaces, a second CR LF and more spaces. It
        ' renders as a blank line with indentation.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41240, 68, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control153 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control153() As Global.System.Web.UI.LiteralControl
        ' Holds an indentation literal with TemplateControl set to this page, matching the other
        ' literals built for use inside templates.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 41896, 46, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control154 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control154() As Global.System.Web.UI.LiteralControl
        ' Opens two nested divs that form a 32px header bar with a 27px inner header. Both divs
        ' are closed by the literal from __BuildControl__control155, which also carries the
        ' "External Links" caption. Any control added between these two literals, such as Image1,
        ' renders inside the inner header div.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                " & _
            "<div class=""homePageTitle"" style=""height: 32px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                    " & _
            "<div class=""HomePageHeader"" style=""height: 27px !important; padding-top: 5px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42061, 292, True})
        Return ctrl
    End Function

    '''<summary>
    '''Image1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage1() As Global.System.Web.UI.WebControls.Image
        ' Builds the Image stored in the Image1 field. The "~/" prefix makes the URL relative to
        ' the application root and is resolved when the control renders. Baseline alignment lines
        ' the icon up with the caption text that follows it.
        Dim ctrl As Global.System.Web.UI.WebControls.Image
        ctrl = New Global.System.Web.UI.WebControls.Image()
        Me.Image1 = ctrl
        Me.Image1.ApplyStyleSheetSkin(Me)
        Me.Image1.ID = "Image1"
        Me.Image1.ImageUrl = "~/images/black-internet-16.png"
        Me.Image1.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.Baseline
        ' The padding is set through the attribute accessor with the key "Style". The value is
        ' emitted as an inline style attribute rather than a typed style property.
        CType(Me.Image1, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "padding-left: 3px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42353, 131, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control155 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control155() As Global.System.Web.UI.LiteralControl
        ' The &nbsp; entity puts a non-breaking space between the icon and "External Links" so
        ' that the gap does not collapse. The two closing div tags end the header bar opened by
        ' __BuildControl__control154.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;External Links" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                    " & _
            "</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                " & _
            "</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42484, 188, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control156 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control156() As Global.System.Web.UI.LiteralControl
        ' Holds CR LF plus indentation, with no visible content.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 42733, 54, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control161 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control161() As Global.System.Web.UI.LiteralControl
        ' Holds the leading indentation of the actions cell template, bound to this page because
        ' it is created inside that template.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                    ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43599, 70, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control166 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control166() As Global.Telerik.Web.UI.RadMenuItem
        ' Builds the "Delete" child item of the row action menu, with a delete icon and a pointer
        ' cursor. FocusedCssClass BaseColor is applied while the item has focus. Unlike the root
        ' item, PostBack is not turned off, and no Value is set on this item.
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = New Global.Telerik.Web.UI.RadMenuItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Delete"
        ctrl.ImageUrl = "~/images/black-delete-16.png"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44694, 130, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control167 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control167() As Global.Telerik.Web.UI.RadMenuItem
        ' Builds the "Edit Properties" sibling item. It is configured like the Delete item apart
        ' from its text and icon.
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = New Global.Telerik.Web.UI.RadMenuItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Edit Properties"
        ctrl.ImageUrl = "~/images/black-edit-16.png"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44910, 137, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control165 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control165(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        ' Adds Delete first and Edit Properties second to the root item's Items collection. Add
        ' order is display order in the dropdown, so swapping these calls swaps the entries.
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        Dim ctrl1 As Global.Telerik.Web.UI.RadMenuItem

        ctrl = Me.__BuildControl__control166

        __ctrl.Add(ctrl)

        ctrl1 = Me.__BuildControl__control167

        __ctrl.Add(ctrl1)
    End Sub

    '''<summary>
    '''__BuildControl__control164 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control164() As Global.Telerik.Web.UI.RadMenuItem
        ' Builds the root menu item that appears as the clickable action icon. It has separate
        ' images for the normal, hovered and expanded states and no Text. With PostBack False,
        ' clicking it stays in the browser. It is the only item built here with a Value,
        ' "RootMenu".
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem
        ctrl = New Global.Telerik.Web.UI.RadMenuItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ' The group offsets move the dropdown 1px right and 2px down from its default position
        ' under the root icon.
        ctrl.GroupSettings.OffsetY = 2
        ctrl.GroupSettings.OffsetX = 1
        ctrl.PostBack = False
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "height: 18px; margin-top: -2px; cursor: pointer;")
        ctrl.ImageUrl = "~/images/action3.png"
        ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        ctrl.Value = "RootMenu"
        ' The child items are attached only after the root item is fully configured.
        Me.__BuildControl__control165(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 44229, 1092, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control163 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control163(ByVal __ctrl As Global.Telerik.Web.UI.RadMenuItemCollection)
        ' Adds the root item as the only top-level entry of the menu.
        Dim ctrl As Global.Telerik.Web.UI.RadMenuItem

        ctrl = Me.__BuildControl__control164

        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControl__control162 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control162() As Global.Telerik.Web.UI.RadMenu
        ' Builds a new RadMenu with ID "RadMenu2" each time the actions template is instantiated,
        ' so each grid row gets its own menu and item instances. TemplateControl is set to this
        ' page because the menu lives inside a template.
        Dim ctrl As Global.Telerik.Web.UI.RadMenu
        ctrl = New Global.Telerik.Web.UI.RadMenu()
        ctrl.TemplateControl = Me
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadMenu2"
        ' Uses the Metro skin with transparent border, back and fore colors, so only the root icon
        ' image is visible in the cell.
        ctrl.Skin = "Metro"
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        ' OnClientItemClicking names the browser-side function "onGridMenuClicked2", which runs
        ' when an item is about to be clicked and before any postback.
        ctrl.OnClientItemClicking = "onGridMenuClicked2"
        ctrl.BorderColor = Global.System.Drawing.Color.Transparent
        ctrl.BackColor = Global.System.Drawing.Color.Transparent
        ctrl.ForeColor = Global.System.Drawing.Color.Transparent
        ' ClickToOpen opens the dropdown on click instead of on hover. The 1 ms expand and
        ' collapse durations make the animations effectively instant.
        ctrl.ClickToOpen = True
        ctrl.ExpandAnimation.Duration = 1
        ctrl.CollapseAnimation.Duration = 1
        ' Items are built before the server event is wired, so the menu is complete when the
        ' handler is attached.
        Me.__BuildControl__control163(ctrl.Items)
        ' The server-side ItemClick event goes to RadMenu2_ItemClick. The root item has PostBack
        ' turned off, so clicking it does not post back into this handler.
        AddHandler ctrl.ItemClick, New Telerik.Web.UI.RadMenuEventHandler(AddressOf Me.RadMenu2_ItemClick)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 43669, 1822, False})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control168 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control168() As Global.System.Web.UI.LiteralControl
        ' Holds the trailing indentation of the actions cell template, bound to this page.
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 45491, 66, True})
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control160 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control160(ByVal __ctrl As Global.System.Web.UI.Control)
        ' This is the item template for the actions column. For each row, the builder receives the
        ' cell container and parses three children into it: an indentation literal, a freshly
        ' built menu from __BuildControl__control162, and a trailing literal.
        Dim ctrl As System.Web.UI.LiteralControl
        Dim ctrl1 As Global.Telerik.Web.UI.RadMenu
        Dim ctrl2 As System.Web.UI.LiteralControl

        ctrl = Me.__BuildControl__control161

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(ctrl)

        ctrl1 = Me.__BuildControl__control162

        __parser.AddParsedSubObject(ctrl1)

        ctrl2 = Me.__BuildControl__control168

        __parser.AddParsedSubObject(ctrl2)
    End Sub

    '''<summary>
    '''__BuildControl__control159 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control159() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Builds the template column "ActionsColumn", whose cells are filled by
        ' __BuildControl__control160. Passing Nothing as the second builder argument means no
        ' values are extracted back from the template, so binding is one-way only. Filtering is
        ' off. Header and cells are 60px wide; the header is centered and the cells are
        ' left-aligned.
        Dim ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(AddressOf Me.__BuildControl__control160, Nothing)
        ctrl.UniqueName = "ActionsColumn"
        ctrl.HeaderText = "Actions"
        ctrl.AllowFiltering = False
        ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(60, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(60, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return ctrl
    End Function

    '''<summary>
    '''__BuildControl__control171 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control171() As Global.System.Web.UI.DataBoundLiteralControl
        ' DataBoundLiteralControl(1, 1) reserves one static string slot and one data-bound slot.
        ' Only the bound slot is filled, by __DataBind__control171 during DataBinding.
        ' TemplateControl is set to this page so that Eval resolves against it.
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        ctrl.TemplateControl = Me
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control171
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 46113, 19, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Runs when the literal data-binds. Me.Eval("LinkID") reads the LinkID field of the data item
    ''' currently being bound, and Convert.ToString formats it with the current culture; for
    ''' example, an integer 1234 becomes "1234". The result is stored in slot 0 and rendered as the
    ''' literal's text. A null value gives an empty string, and a data item without a LinkID field
    ''' makes Eval throw.
    ''' </summary>
    Public Sub __DataBind__control171(ByVal sender As Object, ByVal e As Global.System.EventArgs)
        Dim target As Global.System.Web.UI.DataBoundLiteralControl
        Dim Container As Global.Telerik.Web.UI.GridItem
        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Global.Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(Me.Eval("LinkID"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control170 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control170(ByVal __ctrl As Global.System.Web.UI.Control)
        ' This template body is a single data-bound literal, so the cell renders only the LinkID
        ' text. Building it attaches the DataBinding handler, so the value appears only after the
        ' container is data-bound.
        Dim ctrl As Global.System.Web.UI.DataBoundLiteralControl

        ctrl = Me.__BuildControl__control171

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        ' The literal is added through the container's parser accessor, the same way every other
        ' template child in this class is added.
        __parser.AddParsedSubObject(ctrl)
    End Sub

End Class
End Namespace
