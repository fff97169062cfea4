Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class hosts_folder_aspx
    Inherits Global.hosts_folder

    ''' <summary>
    ''' Shared by every instance of the page class; FrameworkInitialize passes it to
    ''' SetStringResourcePointer with an offset of 0 before the control tree is built.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Shared by every instance of the page class; FrameworkInitialize hands it to
    ''' AddWrappedFileDependencies right after the control tree is built.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Builds the div that fills the Recent Hosts dock and stores it in the ExternalLinks_Div
    ''' field. Children go in through IParserAccessor in the order they render: a literal, Image1, a
    ''' literal, ExternalLinksPanel, a literal, AddLinkButton, a literal, GridActions2 and a closing
    ''' literal. Because this runs from the dock's content template, the field points at the newest
    ''' div each time the template is instantiated. It stays unset until then.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExternalLinks_Div() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The field is assigned before any child is built, so nested builders and page code reach
        ' this same instance through ExternalLinks_Div.
        Me.ExternalLinks_Div = __ctrl
        ' The div lives inside a template rather than directly under the page, so its
        ' TemplateControl is set to the page explicitly. Controls built outside templates, such as
        ' the literals further down, skip this step.
        __ctrl.TemplateControl = Me
        __ctrl.ID = "ExternalLinks_Div"
        ' The inline style is written as a raw attribute. word-break: break-all lets long link
        ' text wrap anywhere instead of widening the dock, and the !important zero margin and
        ' padding override any skin or stylesheet spacing.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "word-break: break-all; margin: 0 !important; padding: 0 !important;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control154()
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __ctrl6 As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        ' AddParsedSubObject appends each child to the div's Controls collection. Reordering these
        ' calls reorders the rendered HTML, so each literal must stay between the same two
        ' controls to keep the markup well formed.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlImage1()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control155()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlExternalLinksPanel()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control186()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControlAddLinkButton()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControl__control188()
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl8 = Me.__BuildControlGridActions2()
        __parser.AddParsedSubObject(__ctrl8)
        __ctrl9 = Me.__BuildControl__control200()
        __parser.AddParsedSubObject(__ctrl9)
        ' The div is recorded with __PageInspector_SetTraceData. The array holds the control,
        ' Nothing, two integers and False, which marks it as a server control rather than literal
        ' text.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41942, 10033, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control201() As Global.System.Web.UI.LiteralControl
        ' This literal holds the markup that closes the div. It sits inside the template, so it
        ' also gets TemplateControl = Me.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 51975, 94, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' This is the build method behind ExternalLinksDock's ContentTemplate. It receives the
    ''' container the dock creates and fills it with an opening literal, the ExternalLinks_Div tree
    ''' and the closing literal from control201. It runs whenever the template is instantiated, and
    ''' each run builds a fresh set of controls.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control152(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control153()
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlExternalLinks_Div()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control201()
        __parser.AddParsedSubObject(__ctrl3)
    End Sub

    ''' <summary>
    ''' Builds the docked Recent Hosts panel and stores it in the ExternalLinksDock field. The dock
    ''' has no drag handle and no default commands, so it stays fixed in Zone4. Its body is supplied
    ''' lazily through ContentTemplate.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlExternalLinksDock() As Global.Telerik.Web.UI.RadDock
        Dim __ctrl As Global.Telerik.Web.UI.RadDock = New Global.Telerik.Web.UI.RadDock()
        Me.ExternalLinksDock = __ctrl
        ' The stylesheet skin is applied before any property is set, so the explicit values below
        ' override skin values for the same properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Only a builder delegate to __BuildControl__control152 is stored here. The content
        ' controls are created later, when the dock instantiates the template, so
        ' ExternalLinks_Div is still unset when this method returns.
        __ctrl.ContentTemplate = New Global.System.Web.UI.CompiledTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control152))
        __ctrl.ID = "ExternalLinksDock"
        __ctrl.Title = "Recent Hosts"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.DockMode = Global.Telerik.Web.UI.DockMode.Docked
        __ctrl.DockHandle = Global.Telerik.Web.UI.DockHandle.None
        __ctrl.DefaultCommands = Global.Telerik.Web.UI.Dock.DefaultCommands.None
        ' Lists the four zones the dock may occupy. Zone4, which adds this dock in control151, is
        ' among them.
        __ctrl.AllowedZones = New String() {"Zone1", "Zone2", "Zone3", "Zone4"}
        ' Together with DockHandle.None and DefaultCommands.None, the rdDisabled class and the
        ' zero border make the dock look like a plain panel.
        __ctrl.CssClass = "rdDisabled"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "border: 0px;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41607, 10536, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the dock straight to a zone's Controls collection rather than through IParserAccessor.
    ''' Zone4 is the only caller in this file.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control151(ByVal __ctrl As Global.System.Web.UI.ControlCollection)
        Dim __ctrl1 As Global.Telerik.Web.UI.RadDock = Me.__BuildControlExternalLinksDock()
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Builds Zone4, a vertical dock zone with no border, and stores it in the Zone4 field. Its
    ''' only child is ExternalLinksDock.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlZone4() As Global.Telerik.Web.UI.RadDockZone
        Dim __ctrl As Global.Telerik.Web.UI.RadDockZone = New Global.Telerik.Web.UI.RadDockZone()
        Me.Zone4 = __ctrl
        ' The skin is applied first so that Orientation, BorderStyle and the attributes below take
        ' precedence over it.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Zone4"
        __ctrl.Orientation = Global.System.Web.UI.WebControls.Orientation.Vertical
        ' EnableAnimation is passed as a string attribute through IAttributeAccessor rather than
        ' as a typed property. The value "true" is kept as text.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("EnableAnimation", "true")
        __ctrl.BorderStyle = Global.System.Web.UI.WebControls.BorderStyle.None
        ' The z-index of 30 with !important places the zone above neighbouring content that uses a
        ' lower stacking order.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: top; z-index: 30 !important;")
        ' Children are added only after the zone's own properties and attributes are set.
        Me.__BuildControl__control151(__ctrl.Controls)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 41308, 10891, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control202() As Global.System.Web.UI.LiteralControl
        ' This whitespace literal closes the second column cell. It is built outside any template,
        ' so unlike control201 it leaves TemplateControl unset.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52199, 30, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the right-hand table cell, stores it in RadDockColumn2 and stacks two dock zones in
    ''' it, Zone2 above Zone4. Literals sit between them. vertical-align: top keeps both zones
    ''' pinned to the top of the row even when the left column is taller.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadDockColumn2() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        Me.RadDockColumn2 = __ctrl
        __ctrl.ID = "RadDockColumn2"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: top;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control141()
        Dim __ctrl2 As Global.Telerik.Web.UI.RadDockZone
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.Telerik.Web.UI.RadDockZone
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlZone2()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control150()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlZone4()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control202()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 39129, 13105, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control203() As Global.System.Web.UI.LiteralControl
        ' This literal closes the row and the table opened by the literal before RadDockColumn1.
        ' It has to stay after RadDockColumn2 for the table to be well formed.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        </tr>" & vbCrLf & "                    </table>" & vbCrLf & "                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52234, 79, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the dock layout that wraps a one-row, two-column table and stores it in
    ''' RadDockLayout1. The first child literal opens the table, RadDockColumn1 and RadDockColumn2
    ''' are its cells, and control203 closes the row and table. It uses the Metro skin with native
    ''' rendering.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadDockLayout1() As Global.Telerik.Web.UI.RadDockLayout
        Dim __ctrl As Global.Telerik.Web.UI.RadDockLayout = New Global.Telerik.Web.UI.RadDockLayout()
        Me.RadDockLayout1 = __ctrl
        __ctrl.ID = "RadDockLayout1"
        __ctrl.Skin = "Metro"
        __ctrl.RenderingMode = Global.Telerik.Web.UI.RenderMode.Native
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control33()
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlRadDockColumn1()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control140()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlRadDockColumn2()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control203()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12175, 40162, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control204() As Global.System.Web.UI.LiteralControl
        ' This literal adds a line break and closes two div elements opened earlier in MainPanel's
        ' markup.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "   " & vbCrLf & "            <br />" & vbCrLf & "        </div>       " & vbCrLf & "            </div>" & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52337, 78, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the full-size Ajax panel that holds the page body and stores it in MainPanel. In
    ''' render order it contains TitleLabel, SubscriptionAlert and then the dock layout, with
    ''' literals between them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlMainPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.MainPanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MainPanel"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        Dim __ctrl2 As Global.System.Web.UI.WebControls.Label
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __ctrl6 As Global.Telerik.Web.UI.RadDockLayout
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor
        ' Unit is a structure, so assigning it to Width copies the value. Reassigning __unit for
        ' Height leaves Width untouched, and both end up at 100 percent.
        Dim __unit As Global.System.Web.UI.WebControls.Unit = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Width = __unit
        __unit = New Global.System.Web.UI.WebControls.Unit(100.0R, Global.System.Web.UI.WebControls.UnitType.Percentage)
        __ctrl.Height = __unit
        __ctrl.CssClass = "mainPanel"
        __ctrl1 = Me.__BuildControl__control28()
        ' The parser is only fetched here, after Width, Height and CssClass are set. Every child
        ' is added after the panel's own properties.
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlTitleLabel()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control29()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlSubscriptionAlert()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control32()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControlRadDockLayout1()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControl__control204()
        __parser.AddParsedSubObject(__ctrl7)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11065, 41373, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control205() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                " & vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52438, 24, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the outer div that fills the form and stores it in outerPageContainer. It is the
    ''' parent of MainPanel, and it gets its class and a 100 percent width and height as raw
    ''' attributes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlouterPageContainer() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.outerPageContainer = __ctrl
        __ctrl.ID = "outerPageContainer"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "outerPageContainer")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%; height: 100%;")
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control27()
        Dim __ctrl2 As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlMainPanel()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control205()
        __parser.AddParsedSubObject(__ctrl3)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 10949, 41519, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control206() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52468, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a hidden input stored in hiddenDocumentProperties. Server code can read or write its
    ''' value across postbacks, and client script can reach it by its ID.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhiddenDocumentProperties() As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputHidden = New Global.System.Web.UI.HtmlControls.HtmlInputHidden()
        Me.hiddenDocumentProperties = __ctrl
        __ctrl.ID = "hiddenDocumentProperties"
        ' The type is also written as an explicit raw attribute.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52478, 68, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control207() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52546, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds an anchor stored in OpenDocumentButton and wires ServerClick to OpenDocument. With a
    ''' ServerClick handler attached, a click posts the form back and OpenDocument runs on the
    ''' server. The "#" HRef is only a placeholder target.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlOpenDocumentButton() As Global.System.Web.UI.HtmlControls.HtmlAnchor
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlAnchor = New Global.System.Web.UI.HtmlControls.HtmlAnchor()
        Me.OpenDocumentButton = __ctrl
        __ctrl.ID = "OpenDocumentButton"
        __ctrl.HRef = "#"
        AddHandler __ctrl.ServerClick, AddressOf Me.OpenDocument
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52556, 84, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control208() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52640, 10, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the DownloadDocumentButton anchor, wired the same way as the open button. Its
    ''' ServerClick raises DownloadDocument during the postback.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDownloadDocumentButton() As Global.System.Web.UI.HtmlControls.HtmlAnchor
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlAnchor = New Global.System.Web.UI.HtmlControls.HtmlAnchor()
        Me.DownloadDocumentButton = __ctrl
        __ctrl.ID = "DownloadDocumentButton"
        __ctrl.HRef = "#"
        AddHandler __ctrl.ServerClick, AddressOf Me.DownloadDocument
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52650, 92, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control209() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52742, 6, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the page's form and stores it in form1. RadScriptManager1 is added first, ahead of
    ''' RadAjaxManager1 and the Ajax panels inside outerPageContainer, so the script manager is in
    ''' place before any control that relies on it. The hidden document field and the open and
    ''' download anchors come after the visible layout, each followed by a whitespace literal.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlForm = New Global.System.Web.UI.HtmlControls.HtmlForm()
        Me.form1 = __ctrl
        __ctrl.ID = "form1"
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control10()
        Dim __openButton As Global.System.Web.UI.HtmlControls.HtmlAnchor
        Dim __openLiteral As Global.System.Web.UI.LiteralControl
        Dim __downloadButton As Global.System.Web.UI.HtmlControls.HtmlAnchor
        Dim __downloadLiteral As Global.System.Web.UI.LiteralControl
        Dim __ctrl2 As Global.Telerik.Web.UI.RadScriptManager
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.Telerik.Web.UI.RadAjaxManager
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __ctrl6 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        Dim __ctrl8 As Global.System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlRadScriptManager1()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control11()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlRadAjaxManager1()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control26()
        __parser.AddParsedSubObject(__ctrl5)
        __ctrl6 = Me.__BuildControlouterPageContainer()
        __parser.AddParsedSubObject(__ctrl6)
        __ctrl7 = Me.__BuildControl__control206()
        __parser.AddParsedSubObject(__ctrl7)
        __ctrl8 = Me.__BuildControlhiddenDocumentProperties()
        __parser.AddParsedSubObject(__ctrl8)
        __ctrl9 = Me.__BuildControl__control207()
        __parser.AddParsedSubObject(__ctrl9)
        ' The open and download anchors are added after the hidden field. The variables are
        ' declared in a different order from how they are added, and only the AddParsedSubObject
        ' order counts.
        __openButton = Me.__BuildControlOpenDocumentButton()
        __parser.AddParsedSubObject(__openButton)
        __openLiteral = Me.__BuildControl__control208()
        __parser.AddParsedSubObject(__openLiteral)
        __downloadButton = Me.__BuildControlDownloadDocumentButton()
        __parser.AddParsedSubObject(__downloadButton)
        __downloadLiteral = Me.__BuildControl__control209()
        __parser.AddParsedSubObject(__downloadLiteral)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 9421, 43334, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control210() As Global.System.Web.UI.LiteralControl
        ' This literal closes the body and html elements. It is the last child added to the page.
        Dim __ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 52755, 20, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the whole page tree onto the page passed in, which FrameworkInitialize supplies as
    ''' Me. The top-level children in render order are a literal, Head1, a literal, form1 and the
    ''' closing literal. Each builder assigns its control to the matching page field as it goes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControlTree(ByVal __ctrl As hosts_folder_aspx)
        ' View state encryption is forced to Always before any control is built or added. Every
        ' control's view state is then encrypted regardless of individual control settings.
        __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
        ' InitializeCulture runs before any child control is created, so culture-dependent values
        ' in the builders see the request's culture.
        Me.InitializeCulture()
        Dim __ctrl1 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control2()
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        Dim __ctrl4 As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControlHead1()
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control9()
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControlform1()
        __parser.AddParsedSubObject(__ctrl4)
        __ctrl5 = Me.__BuildControl__control210()
        __parser.AddParsedSubObject(__ctrl5)
    End Sub

    ''' <summary>
    ''' Prepares the page before the request lifecycle runs. The base initialization runs first,
    ''' then the string resource pointer is set, the full control tree is built, file dependencies
    ''' are registered, and request validation is switched on last.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(hosts_folder_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(hosts_folder_aspx.__fileDependencies)
        ' Turns on request validation, so reading form, query string or cookie values that look
        ' like markup raises an HttpRequestValidationException instead of returning them.
        Me.Request.ValidateInput()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return 199495010
    End Function

    ''' <summary>
    ''' Adds nothing of its own and passes straight to the base Page request pipeline, which calls
    ''' FrameworkInitialize and raises the page events.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
