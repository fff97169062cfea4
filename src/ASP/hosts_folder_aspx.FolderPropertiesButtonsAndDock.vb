Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class hosts_folder_aspx
    Inherits Global.hosts_folder

    ''' <summary>
    ''' Markup fragment that ends the caption cell of the database-server row with a colon and opens
    ''' the 20-pixel value cell. It is not balanced HTML on its own. It only yields valid markup
    ''' when rendered between the caption before it and DatabaseServer after it, in the order
    ''' FolderProperties_Div adds them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control57() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                                                : " & vbCrLf & "                                                                            </td>" & vbCrLf & "                                                                            <td style=""height: 20px; vertical-align: top;"">" & vbCrLf & "                                                                                ")
        ' Passes the new control, first in an array with fixed values, to the page inspector trace
        ' hook; every builder in this file makes this call just before returning.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 21901, 374, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the value label for the database server. No Text is set here, so it renders empty
    ''' until something assigns it through the DatabaseServer field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDatabaseServer() As Label
        Dim ctrl As Label = New Label()
        ' Storing the instance in the page field before returning is what lets other page code
        ' reach this label by name. The field always refers to the most recently built instance.
        DatabaseServer = ctrl
        ' The theme skin is applied before ID and any other property is set, so properties
        ' assigned afterwards take precedence over skin values.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DatabaseServer"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22275, 58, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the value cell, its row and two nested tables, then opens a new borderless table for
    ''' the operating-system row, with a 160-pixel caption cell. The closing tags match openings
    ''' emitted by earlier literals in FolderProperties_Div, so it depends on their order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control58() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                                        </tr>" & vbCrLf & "                                                                    </table>" & vbCrLf & "                                                                </td>" & vbCrLf & "                                                            </tr>" & vbCrLf & "                                                        </table>" & vbCrLf & "                                                        <table style=""border: 0; padding-left: 3px; margin-top: -3px;"">" & vbCrLf & "                                                            <tr>" & vbCrLf & "                                                                <td style=""width: 160px; vertical-align: top;"">" & vbCrLf & "                                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 22333, 731, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption label for the operating-system row; unlike the value labels, its Text and colour are
    ''' fixed when it is built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel15() As Label
        Dim ctrl As Label = New Label()
        Label15 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label15"
        ctrl.Text = "Operating Systems"
        ' Set after the skin is applied, so black overrides any skin colour.
        ctrl.ForeColor = System.Drawing.Color.Black
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23064, 94, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Colon separator that ends the 160-pixel caption cell and opens the top-aligned cell where
    ''' OperatingSystem renders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control59() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                                    : " & vbCrLf & "                                                                </td>" & vbCrLf & "                                                                <td style=""vertical-align: top;"">" & vbCrLf & "                                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23158, 312, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Value label for the operating system; it has no text until it is set through the
    ''' OperatingSystem field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOperatingSystem() As Label
        Dim ctrl As Label = New Label()
        OperatingSystem = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OperatingSystem"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23470, 59, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the operating-system table, the inner div and the fieldset. It then opens the
    ''' margined div that holds the row of action links, which control71 closes after the last link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control60() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                                </td>" & vbCrLf & "                                                            </tr>" & vbCrLf & "                                                        </table>" & vbCrLf & "                                                     </div>" & vbCrLf & "                                                </fieldset>" & vbCrLf & vbCrLf & "                                                <div style=""margin-top: 8px; margin-bottom: 10px;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 23529, 483, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Caption literal for the View Permissions link, built only as that button's child.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control61() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("View Permissions")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24113, 16, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the View Permissions link button. Its caption comes from a parsed literal child
    ''' rather than from Text. With CausesValidation off, a click posts back without running page
    ''' validators.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlViewPermissionsButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        ViewPermissionsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ViewPermissionsButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim content As LiteralControl = __BuildControl__control61()
        ' Attaches the caption through IParserAccessor, the same path parsed markup uses; a
        ' LinkButton takes a lone literal child as its caption.
        Dim accessor As IParserAccessor = ctrl
        accessor.AddParsedSubObject(content)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24012, 134, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Separator shown after View Permissions: a bar with non-breaking spaces on each side, written
    ''' as HTML entities.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control62() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;|&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24209, 13, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Wraps the first separator in its own inline div, with an ID and a page field, so it can be
    ''' shown or hidden as a server control. The later separators are plain literals and render
    ''' whenever the surrounding markup does.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlButtonSpacer() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        ButtonSpacer = ctrl
        ctrl.ID = "ButtonSpacer"
        ' The style is set as a raw HTML attribute through IAttributeAccessor. Display inline
        ' keeps the div on the same line as the links around it.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "display: inline;")
        Dim content As LiteralControl = __BuildControl__control62()
        Dim accessor As IParserAccessor = ctrl
        accessor.AddParsedSubObject(content)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24146, 82, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace only: a line break and indentation between ButtonSpacer and the Edit Properties
    ''' link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control63() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24228, 54, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control64() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("Edit Properties")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24382, 15, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Edit Properties link, built like View Permissions: skinned, stLink class, no validation on
    ''' click, and its caption from a literal child.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEditPropertiesButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        EditPropertiesButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "EditPropertiesButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim content As LiteralControl = __BuildControl__control64()
        Dim accessor As IParserAccessor = ctrl
        accessor.AddParsedSubObject(content)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24282, 132, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control65() As LiteralControl
        ' Separator between Edit Properties and Add Hosts. It carries its own trailing line break
        ' instead of relying on a separate whitespace literal.
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24414, 67, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control66() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("Add Hosts to Folder")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24575, 19, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Add Hosts link, built the same way. It has no client-side handler, so a click posts back
    ''' straight away.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddHostsButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        AddHostsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddHostsButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        Dim content As LiteralControl = __BuildControl__control66()
        Dim accessor As IParserAccessor = ctrl
        accessor.AddParsedSubObject(content)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24481, 130, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control67() As LiteralControl
        ' Separator between Add Hosts and Remove All Hosts; it has the same text as control65.
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24611, 67, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control68() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("Remove All Hosts from Folder")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24826, 28, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Remove All Hosts link. OnClientClick runs a client script function first. When that function
    ''' returns false, the browser cancels the postback, so the server-side click only happens when
    ''' the script allows it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRemoveHostsButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        RemoveHostsButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RemoveHostsButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        ' The leading "return" is what lets the function's result cancel the click. Without it,
        ' the result would be discarded and the postback would always go ahead.
        ctrl.OnClientClick = "return RemoveAllHostsFromFolder();"
        Dim content As LiteralControl = __BuildControl__control68()
        Dim accessor As IParserAccessor = ctrl
        accessor.AddParsedSubObject(content)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24678, 193, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control69() As LiteralControl
        ' Separator between Remove All Hosts and Delete Folder, with the same text as the previous
        ' two.
        Dim ctrl As LiteralControl = New LiteralControl("&nbsp;|&nbsp;" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24871, 67, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control70() As LiteralControl
        Dim ctrl As LiteralControl = New LiteralControl("Delete Folder")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25069, 13, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Delete Folder link. Like RemoveHostsButton, its postback is gated by a client script whose
    ''' false return stops it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDeleteButton() As LinkButton
        Dim ctrl As LinkButton = New LinkButton()
        DeleteButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "DeleteButton"
        ctrl.CssClass = "stLink"
        ctrl.CausesValidation = False
        ctrl.OnClientClick = "return DeleteFolder();"
        Dim content As LiteralControl = __BuildControl__control70()
        Dim accessor As IParserAccessor = ctrl
        accessor.AddParsedSubObject(content)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 24938, 161, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control71() As LiteralControl
        ' Closes the action-link div that control60 opened, then indents for the markup that
        ' follows.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                </div>" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25099, 102, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the folder properties container: a div whose children alternate between markup
    ''' fragments and server controls, added in exactly their render order. The fragments carry
    ''' partial table, fieldset and div tags. Moving, removing or inserting a child without
    ''' adjusting the neighbouring literals therefore breaks the HTML structure. Each child builder
    ''' also stores its control in a page field, so each call to this method re-points those fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFolderProperties_Div() As HtmlGenericControl
        Dim ctrl As HtmlGenericControl = New HtmlGenericControl("div")
        FolderProperties_Div = ctrl
        ' TemplateControl points at the page because this div is created inside the dock's content
        ' template, not directly in the page tree.
        ctrl.TemplateControl = Me
        ctrl.ID = "FolderProperties_Div"
        ' word-break: break-all lets long unbroken values wrap mid-word instead of widening the
        ' panel.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "word-break: break-all;")
        Dim control38 As LiteralControl = __BuildControl__control38()
        Dim accessor As IParserAccessor = ctrl
        accessor.AddParsedSubObject(control38)
        Dim label12Control As Label = __BuildControlLabel12()
        accessor.AddParsedSubObject(label12Control)
        Dim control39 As LiteralControl = __BuildControl__control39()
        accessor.AddParsedSubObject(control39)
        Dim sitesImageControl As ImageButton = __BuildControlSitesImage()
        accessor.AddParsedSubObject(sitesImageControl)
        Dim control40 As LiteralControl = __BuildControl__control40()
        accessor.AddParsedSubObject(control40)
        Dim siteLocationControl As Label = __BuildControlSiteLocation()
        accessor.AddParsedSubObject(siteLocationControl)
        Dim control41 As LiteralControl = __BuildControl__control41()
        accessor.AddParsedSubObject(control41)
        Dim label1Control As Label = __BuildControlLabel1()
        accessor.AddParsedSubObject(label1Control)
        Dim control42 As LiteralControl = __BuildControl__control42()
        accessor.AddParsedSubObject(control42)
        Dim hostNameControl As Label = __BuildControlHostName()
        accessor.AddParsedSubObject(hostNameControl)
        Dim control43 As LiteralControl = __BuildControl__control43()
        accessor.AddParsedSubObject(control43)
        Dim descriptionControl As Label = __BuildControlDescription()
        accessor.AddParsedSubObject(descriptionControl)
        Dim control44 As LiteralControl = __BuildControl__control44()
        accessor.AddParsedSubObject(control44)
        Dim label2Control As Label = __BuildControlLabel2()
        accessor.AddParsedSubObject(label2Control)
        Dim control45 As LiteralControl = __BuildControl__control45()
        accessor.AddParsedSubObject(control45)
        Dim permalinkControl As Label = __BuildControlPermalink()
        accessor.AddParsedSubObject(permalinkControl)
        Dim control46 As LiteralControl = __BuildControl__control46()
        accessor.AddParsedSubObject(control46)
        Dim clipButtonControl As HtmlGenericControl = __BuildControld_clip_button()
        accessor.AddParsedSubObject(clipButtonControl)
        Dim control47 As LiteralControl = __BuildControl__control47()
        accessor.AddParsedSubObject(control47)
        Dim label5Control As Label = __BuildControlLabel5()
        accessor.AddParsedSubObject(label5Control)
        Dim control48 As LiteralControl = __BuildControl__control48()
        accessor.AddParsedSubObject(control48)
        Dim permissionModelImageControl As ImageButton = __BuildControlPermissionModelImage()
        accessor.AddParsedSubObject(permissionModelImageControl)
        Dim control49 As LiteralControl = __BuildControl__control49()
        accessor.AddParsedSubObject(control49)
        Dim permissionModelControl As Label = __BuildControlPermissionModel()
        accessor.AddParsedSubObject(permissionModelControl)
        Dim control50 As LiteralControl = __BuildControl__control50()
        accessor.AddParsedSubObject(control50)
        Dim label13Control As Label = __BuildControlLabel13()
        accessor.AddParsedSubObject(label13Control)
        Dim control51 As LiteralControl = __BuildControl__control51()
        accessor.AddParsedSubObject(control51)
        Dim hostNameMatchControl As Label = __BuildControlHostNameMatch()
        accessor.AddParsedSubObject(hostNameMatchControl)
        Dim control52 As LiteralControl = __BuildControl__control52()
        accessor.AddParsedSubObject(control52)
        Dim label14Control As Label = __BuildControlLabel14()
        accessor.AddParsedSubObject(label14Control)
        Dim control53 As LiteralControl = __BuildControl__control53()
        accessor.AddParsedSubObject(control53)
        Dim hostTypeControl As Label = __BuildControlHostType()
        accessor.AddParsedSubObject(hostTypeControl)
        Dim control54 As LiteralControl = __BuildControl__control54()
        accessor.AddParsedSubObject(control54)
        Dim label17Control As Label = __BuildControlLabel17()
        accessor.AddParsedSubObject(label17Control)
        Dim control55 As LiteralControl = __BuildControl__control55()
        accessor.AddParsedSubObject(control55)
        Dim tagMatchControl As Label = __BuildControlTagMatch()
        accessor.AddParsedSubObject(tagMatchControl)
        Dim control56 As LiteralControl = __BuildControl__control56()
        accessor.AddParsedSubObject(control56)
        Dim label18Control As Label = __BuildControlLabel18()
        accessor.AddParsedSubObject(label18Control)
        Dim control57 As LiteralControl = __BuildControl__control57()
        accessor.AddParsedSubObject(control57)
        Dim databaseServerControl As Label = __BuildControlDatabaseServer()
        accessor.AddParsedSubObject(databaseServerControl)
        Dim control58 As LiteralControl = __BuildControl__control58()
        accessor.AddParsedSubObject(control58)
        Dim label15Control As Label = __BuildControlLabel15()
        accessor.AddParsedSubObject(label15Control)
        Dim control59 As LiteralControl = __BuildControl__control59()
        accessor.AddParsedSubObject(control59)
        Dim operatingSystemControl As Label = __BuildControlOperatingSystem()
        accessor.AddParsedSubObject(operatingSystemControl)
        Dim control60 As LiteralControl = __BuildControl__control60()
        accessor.AddParsedSubObject(control60)
        ' The action-link row starts here. It holds View Permissions, the ButtonSpacer separator,
        ' whitespace, then each remaining link with a plain separator literal between links.
        Dim viewPermissionsButtonControl As LinkButton = __BuildControlViewPermissionsButton()
        accessor.AddParsedSubObject(viewPermissionsButtonControl)
        Dim buttonSpacerControl As HtmlGenericControl = __BuildControlButtonSpacer()
        accessor.AddParsedSubObject(buttonSpacerControl)
        Dim control63 As LiteralControl = __BuildControl__control63()
        accessor.AddParsedSubObject(control63)
        Dim editPropertiesButtonControl As LinkButton = __BuildControlEditPropertiesButton()
        accessor.AddParsedSubObject(editPropertiesButtonControl)
        Dim control65 As LiteralControl = __BuildControl__control65()
        accessor.AddParsedSubObject(control65)
        Dim addHostsButtonControl As LinkButton = __BuildControlAddHostsButton()
        accessor.AddParsedSubObject(addHostsButtonControl)
        Dim control67 As LiteralControl = __BuildControl__control67()
        accessor.AddParsedSubObject(control67)
        Dim removeHostsButtonControl As LinkButton = __BuildControlRemoveHostsButton()
        accessor.AddParsedSubObject(removeHostsButtonControl)
        Dim control69 As LiteralControl = __BuildControl__control69()
        accessor.AddParsedSubObject(control69)
        Dim deleteButtonControl As LinkButton = __BuildControlDeleteButton()
        accessor.AddParsedSubObject(deleteButtonControl)
        Dim control71 As LiteralControl = __BuildControl__control71()
        accessor.AddParsedSubObject(control71)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 13082, 12125, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control72() As LiteralControl
        ' Trailing whitespace after FolderProperties_Div inside the template, tied to the page
        ' through TemplateControl like the div.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                        ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25207, 42, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Template build method for the dock's content: the dock passes its container, and this fills
    ''' it with a leading literal, the properties div and a trailing literal. It runs only when the
    ''' template is instantiated, so the page fields assigned by the child builders are unset until
    ''' then.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control36(ByVal __ctrl As Control)
        Dim control37 As LiteralControl = __BuildControl__control37()
        ' The container is used through IParserAccessor so children are attached the same way
        ' parsed markup is.
        Dim accessor As IParserAccessor = __ctrl
        accessor.AddParsedSubObject(control37)
        Dim folderPropertiesDiv As HtmlGenericControl = __BuildControlFolderProperties_Div()
        accessor.AddParsedSubObject(folderPropertiesDiv)
        Dim control72 As LiteralControl = __BuildControl__control72()
        accessor.AddParsedSubObject(control72)
    End Sub

    ''' <summary>
    ''' Builds the dock that hosts the folder properties panel. Its content comes from a template
    ''' rather than from directly added children. Docked mode, no handle and no default commands
    ''' leave it without a drag handle or title-bar commands.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFolderPropertiessDock() As Global.Telerik.Web.UI.RadDock
        Dim ctrl As Global.Telerik.Web.UI.RadDock = New Global.Telerik.Web.UI.RadDock()
        FolderPropertiessDock = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ' Wrapping control36 in a CompiledTemplateBuilder defers building the panel's content
        ' until the dock instantiates its template.
        ctrl.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control36))
        ctrl.ID = "FolderPropertiessDock"
        ' A width of 100 percent makes the dock fill the width of its zone.
        Dim dockWidth As Unit = New Unit(100.0, UnitType.Percentage)
        ctrl.Width = dockWidth
        ctrl.DockMode = Global.Telerik.Web.UI.DockMode.Docked
        ctrl.DockHandle = Global.Telerik.Web.UI.DockHandle.None
        ctrl.DefaultCommands = Global.Telerik.Web.UI.Dock.DefaultCommands.None
        ' zones(3) declares an upper bound of 3, so the array holds four names, Zone1 through
        ' Zone4. Zone1 is where control35 actually places this dock.
        Dim zones(3) As String
        zones(0) = "Zone1"
        zones(1) = "Zone2"
        zones(2) = "Zone3"
        zones(3) = "Zone4"
        ctrl.AllowedZones = zones
        ' The CSS class and the inline zero-border style are both rendered on the dock's element.
        ' The style goes in as a raw attribute.
        ctrl.CssClass = "rdDisabled"
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "border: 0px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12764, 12559, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the dock to the given collection. Zone1 passes its own Controls, which makes the dock a
    ''' child of that zone.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control35(ByVal __ctrl As ControlCollection)
        Dim dock As Global.Telerik.Web.UI.RadDock = __BuildControlFolderPropertiessDock()
        __ctrl.Add(dock)
    End Sub

    ''' <summary>
    ''' Builds the vertical dock zone that contains the folder properties dock. The zone is skinned
    ''' and configured first; control35 then builds the dock into it. The whole panel is therefore
    ''' built whenever this zone is.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlZone1() As Global.Telerik.Web.UI.RadDockZone
        Dim ctrl As Global.Telerik.Web.UI.RadDockZone = New Global.Telerik.Web.UI.RadDockZone()
        Zone1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Zone1"
        ctrl.Orientation = System.Web.UI.WebControls.Orientation.Vertical
        ' EnableAnimation is set as a string attribute through IAttributeAccessor rather than as a
        ' typed property, so it is written out exactly as given.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("EnableAnimation", "true")
        ctrl.BorderStyle = System.Web.UI.WebControls.BorderStyle.None
        ' The inline z-index of 30 uses !important, keeping the zone stacked above neighbouring
        ' content.
        DirectCast(ctrl, IAttributeAccessor).SetAttribute("style", "z-index: 30 !important;")
        ' Passing ctrl.Controls lets the helper add the dock straight to the zone, after the
        ' zone's own settings are in place.
        __BuildControl__control35(ctrl.Controls)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 12486, 12893, False})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control73() As LiteralControl
        ' Whitespace-only literal: two line breaks, each followed by indentation.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 25379, 68, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control76() As LiteralControl
        ' Whitespace literal with TemplateControl set to the page, the same as control72.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                            ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26014, 46, True})
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control77() As LiteralControl
        ' Opens a title div 32 pixels high and a padded header div inside it. Both are left open,
        ' so later literals must close them for the markup to balance.
        Dim ctrl As LiteralControl = New LiteralControl(vbCrLf & "                                                <div class=""homePageTitle"" style=""height: 32px;"">" & vbCrLf & "                                                    <div class=""HomePageHeader"" style=""height: 27px !important; padding-top: 5px;"">" & vbCrLf & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 26130, 286, True})
        Return ctrl
    End Function
End Class
End Namespace
