' Builds and renders the control tree of the ~/hosts/folder.aspx page on top of its hosts_folder
' base class. The constructor loads a shared string resource and a file dependency list once for
' the type. Each __BuildControl function creates one control, sets its properties, reports it to
' an optional tracing helper and returns it. Parent builders such as __BuildControlHead1 then add
' those children in render order. Render delegates on the two RadCodeBlock controls write
' consecutive slices of the string resource, with dynamic values (client IDs and a session value)
' written between them. Every tracing call goes through a MethodInfo found by reflection, and it
' does nothing when the helper type cannot be loaded.
Namespace ASP

    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class hosts_folder_aspx
        Inherits Global.hosts_folder
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Shared by all instances of the page type. It becomes True after the first constructor
        ''' fills __stringResource and __fileDependencies, so later instances reuse those shared
        ''' values instead of reading them again.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Resolved once, when the shared fields are initialized. It stays Nothing if the helper
        ''' type or the method cannot be found, and that makes __PageInspector_SetTraceData do
        ''' nothing.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        ''' <summary>
        ''' Same lookup as above. Each render delegate calls it before every piece it writes, paired
        ''' with the end method below.
        ''' </summary>
        Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")

        ''' <summary>
        ''' Called after each write in a render delegate and given only the writer. Like the other
        ''' two lookups, it can be Nothing.
        ''' </summary>
        Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            ' Set on every instance, outside the once-only block, because the virtual path belongs
            ' to the instance and not to the shared state.
            Me.AppRelativeVirtualPath = "~/hosts/folder.aspx"
            If Not __initialized Then
                ' The render delegates index into this resource by offset and size, so it must be
                ' loaded before any instance renders.
                __stringResource = Me.ReadStringResource()
                ' Dim with upper bound 1 gives two slots, index 0 for the markup file and index 1
                ' for the code file.
                Dim dependencies(1) As String
                dependencies(0) = "~/hosts/folder.aspx"
                dependencies(1) = "~/hosts/folder.aspx.vb"
                ' The wrapped list tells ASP.NET which files this page depends on, so a change to
                ' either file can be detected.
                __fileDependencies = GetWrappedFileDependencies(dependencies)
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds. This runs on every construction, not only on
            ' the first one.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False stops ASP.NET from binding handlers such as Page_Load by method name
        ''' alone, so page events must be hooked explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents As Boolean
            Get
                Return False
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
            ' Opening markup of the page: blank lines, the doctype and the html start tag. The
            ' head built by __BuildControlHead1 follows it.
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            ' The array is handed to the helper by position, and its numbers pass through
            ' unchanged. When no helper was found, the call has no effect.
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 191, 68, True})
            Return literal
        End Function

        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
            ' Passing False for throwOnError makes GetType return Nothing instead of throwing when
            ' the assembly is absent, so the page works the same without the tracing helper.
            Dim helperType As System.Type = System.Type.GetType("Microsoft.VisualStudio.Web.PageInspector.Runtime.WebForms.TraceHelpers, Microsoft.VisualStudio.Web.PageInspector.Tracing, Version=15.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperType IsNot Nothing Then
                ' GetMethod also returns Nothing for an unknown name, and each wrapper below
                ' checks for that before invoking.
                Return helperType.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Invoke is called with Nothing as its target, which suits a Shared method. Its callers
        ''' already build the argument array themselves, so ParamArray just passes that array
        ''' through.
        ''' </summary>
        Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Not a ParamArray, so callers must pass an array. Each call opens a traced section that
        ''' the next __PageInspector_EndRenderTracing call closes.
        ''' </summary>
        Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            ' HtmlLink resolves the leading "~" against the application root at render time,
            ' unlike the script paths in __BuildControl__control5.
            link.Href = "~/App_Themes/stylesheet-8000.css"
            ' Set through IAttributeAccessor, so rel and type render as plain attributes on the
            ' link tag.
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 293, 81, False})
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
            Dim link As New System.Web.UI.HtmlControls.HtmlLink()
            link.Href = "~/App_Themes/Menu.Metro.css"
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(link, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {link, Nothing, 376, 76, False})
            Return link
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As System.Web.UI.LiteralControl
            ' These src paths are root-relative and are written verbatim, so they do not follow
            ' the application's virtual directory. The browser loads the scripts in the order
            ' listed.
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/jquery-1.12.4.min.js""></script>" & vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/cs_library-8397.min.js""></script>" & vbCrLf &
                "<script type=""text/javascript"" src=""/App_JScript/clipboard.min.js""></script>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 452, 246, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlTitle
            ' Added with no text. Page.Title can still set it at run time, because the head
            ' contains an HtmlTitle.
            Dim title As New System.Web.UI.HtmlControls.HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {title, Nothing, 698, 15, False})
            Return title
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
            Dim literal As New System.Web.UI.WebControls.Literal()
            ' Stored in the page field litHead before the ID is set, so page code can write extra
            ' head content through that field.
            litHead = literal
            literal.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 715, 43, False})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            ' The delegate replaces normal child rendering. The block's output is produced by
            ' __Render__control7 during Render, so its dynamic values are read at render time and
            ' not at build time.
            codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __Render__control7))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 760, 980, False})
            Return codeBlock
        End Function

        ''' <summary>
        ''' Writes two static slices of the string resource with one URL between them. The slices
        ''' touch: offset 0 size 349, then offset 349 (0 + 349) size 440. Each write sits inside its
        ''' own Begin/End tracing pair.
        ''' </summary>
        Private Sub __Render__control7(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/folder.aspx", 797, 349, True})
            Me.WriteUTF8ResourceString(__w, 0, 349, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/folder.aspx", 1146, 131, False})
            ' GetWebResourceUrl returns a URL for an image embedded in the assembly that holds
            ' RadGrid. The URL is written as-is between the two slices.
            __w.Write(Telerik.Web.SkinRegistrar.GetWebResourceUrl(Me.Page, GetType(Telerik.Web.UI.RadGrid), "Telerik.Web.UI.Skins.Metro.Common.radActionsSprite.png"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/folder.aspx", 1277, 440, True})
            Me.WriteUTF8ResourceString(__w, 349, 440, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
            ' Page-level CSS: it positions #message and overrides the backgrounds and overflow of
            ' RadDock elements that carry the rdDisabled class.
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
                "<style type=""text/css"">" & vbCrLf &
                "  " & vbCrLf &
                "    #message{" & vbCrLf &
                "        text-align: center; margin:0px; margin-top: 165px;" & vbCrLf &
                "   " & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "    /* Show the Raddock elements*/" & vbCrLf &
                "    .rdDisabled .rdTop .rdLeft," & vbCrLf &
                "    .rdDisabled .rdTop .rdCenter," & vbCrLf &
                "    .rdDisabled .rdTop .rdRight" & vbCrLf &
                "    {" & vbCrLf &
                "        background: #2d3e50 !important;" & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "     /* Hide the Raddock elements*/" & vbCrLf &
                "    .rdDisabled .rdMiddle .rdLeft," & vbCrLf &
                "    .rdDisabled .rdMiddle .rdRight," & vbCrLf &
                "    .rdDisabled .rdBottom .rdLeft," & vbCrLf &
                "    .rdDisabled .rdBottom .rdCenter," & vbCrLf &
                "    .rdDisabled .rdBottom .rdRight," & vbCrLf &
                "    .rdDisabled .rdTop .rdLeft," & vbCrLf &
                "    .rdDisabled .rdTop .rdCenter," & vbCrLf &
                "    .rdDisabled .rdTop .rdRight" & vbCrLf &
                "    {" & vbCrLf &
                "        background-image: none !important;" & vbCrLf &
                "        background: transparent !important;" & vbCrLf &
                "    }" & vbCrLf &
                vbCrLf &
                "    .rdContent,.raddock, .raddockzone, .rdSideBorders" & vbCrLf &
                "    {" & vbCrLf &
                "        overflow:visible !important;" & vbCrLf &
                "    }   " & vbCrLf &
                "</style>" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 1740, 861, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim codeBlock As New Telerik.Web.UI.RadCodeBlock()
            ' Kept in the page field RadCodeBlock1 so page code can reach the block by that name.
            RadCodeBlock1 = codeBlock
            codeBlock.ID = "RadCodeBlock1"
            ' As with __BuildControl__control7, the content comes from the delegate at render
            ' time, which lets it include client IDs and session data known only then.
            codeBlock.SetRenderMethodDelegate(New System.Web.UI.RenderMethod(AddressOf __RenderRadCodeBlock1))
            Me.__PageInspector_SetTraceData(New Object() {codeBlock, Nothing, 2601, 6797, False})
            Return codeBlock
        End Function

        ''' <summary>
        ''' Writes five contiguous resource slices with three dynamic values between them:
        ''' 789+719=1508, 1508+2730=4238, 4238+2437=6675, 6675+757=7432. Together the block covers
        ''' resource offsets 789 to 7432, which continue directly from where __Render__control7
        ''' stopped (349+440=789).
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/folder.aspx", 2657, 719, True})
            Me.WriteUTF8ResourceString(__w, 789, 719, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/folder.aspx", 3376, 23, False})
            ' ClientID is the id the element actually renders with, and it can differ from the
            ' server ID inside naming containers.
            __w.Write(Permalink.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/folder.aspx", 3399, 2730, True})
            Me.WriteUTF8ResourceString(__w, 1508, 2730, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/folder.aspx", 6129, 22, False})
            ' Session can be read here because the class implements IRequiresSessionState. The
            ' value is an Object and is written through its text form; a missing key gives
            ' Nothing, which writes no text.
            __w.Write(Session("HostID"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/folder.aspx", 6151, 2436, True})
            ' The final argument is False here, unlike the other slices, so this slice is not
            ' treated as ASCII-only.
            Me.WriteUTF8ResourceString(__w, 4238, 2437, False)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/folder.aspx", 8587, 31, False})
            ' Read at render time, when RadAjaxManager1 has already been built into the body, so
            ' its ClientID is available.
            __w.Write(RadAjaxManager1.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/hosts/folder.aspx", 8618, 757, True})
            Me.WriteUTF8ResourceString(__w, 6675, 757, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            ' The constructor argument sets the tag name the head renders with.
            Dim head As New System.Web.UI.HtmlControls.HtmlHead("head")
            Head1 = head
            head.ID = "Head1"
            ' Each child is built just before it is added, so the head's child order matches the
            ' call order. That order is also the render order: links, scripts, title, litHead,
            ' both code blocks and the style block.
            Dim stylesheetLink As System.Web.UI.HtmlControls.HtmlLink = __BuildControl__control3()
            Dim menuLink As System.Web.UI.HtmlControls.HtmlLink
            Dim scriptsLiteral As System.Web.UI.LiteralControl
            Dim title As System.Web.UI.HtmlControls.HtmlTitle
            Dim headLiteral As System.Web.UI.WebControls.Literal
            Dim skinCodeBlock As Telerik.Web.UI.RadCodeBlock
            Dim styleLiteral As System.Web.UI.LiteralControl
            Dim scriptCodeBlock As Telerik.Web.UI.RadCodeBlock
            ' AddParsedSubObject appends to the head's Controls collection the same way parsed
            ' markup would.
            Dim parser As System.Web.UI.IParserAccessor = head
            parser.AddParsedSubObject(stylesheetLink)
            menuLink = __BuildControl__control4()
            parser.AddParsedSubObject(menuLink)
            scriptsLiteral = __BuildControl__control5()
            parser.AddParsedSubObject(scriptsLiteral)
            title = __BuildControl__control6()
            parser.AddParsedSubObject(title)
            headLiteral = __BuildControllitHead()
            parser.AddParsedSubObject(headLiteral)
            skinCodeBlock = __BuildControl__control7()
            parser.AddParsedSubObject(skinCodeBlock)
            styleLiteral = __BuildControl__control8()
            parser.AddParsedSubObject(styleLiteral)
            scriptCodeBlock = __BuildControlRadCodeBlock1()
            parser.AddParsedSubObject(scriptCodeBlock)
            ' Traced only after all eight children are in place.
            Me.__PageInspector_SetTraceData(New Object() {head, Nothing, 259, 9148, False})
            Return head
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 9407, 14, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 9453, 6, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim scriptManager As New Telerik.Web.UI.RadScriptManager()
            RadScriptManager1 = scriptManager
            scriptManager.ID = "RadScriptManager1"
            ' Measured in seconds, so 3600 lets an asynchronous postback run for up to one hour.
            scriptManager.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {scriptManager, Nothing, 9459, 119, False})
            Return scriptManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 9578, 10, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "RadGrid1"
            ' Inline mode wraps the refreshed grid in a span instead of a div, so the wrapper does
            ' not break the surrounding layout.
            updatedControl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "RadGrid2"
            updatedControl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control14(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim grid1Control As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control15()
            __ctrl.Add(grid1Control)
            Dim grid2Control As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control16()
            __ctrl.Add(grid2Control)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            setting.AjaxControlID = "RadAjaxManager1"
            ' Fills UpdatedControls, so an AJAX request started by RadAjaxManager1 refreshes both
            ' RadGrid1 and RadGrid2.
            __BuildControl__control14(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "RadGrid1"
            updatedControl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim grid1Control As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control19()
            __ctrl.Add(grid1Control)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            ' RadGrid1 appears both as the initiator and as its own updated control, so its
            ' requests refresh only itself.
            setting.AjaxControlID = "RadGrid1"
            __BuildControl__control18(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            updatedControl.ControlID = "RadGrid2"
            updatedControl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim grid2Control As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control22()
            __ctrl.Add(grid2Control)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            ' Same pattern for RadGrid2: its requests refresh only RadGrid2.
            setting.AjaxControlID = "RadGrid2"
            __BuildControl__control21(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As Telerik.Web.UI.AjaxUpdatedControl
            Dim updatedControl As New Telerik.Web.UI.AjaxUpdatedControl()
            ' No UpdatePanelRenderMode is set here, so the button keeps the default mode, unlike
            ' the grid entries.
            updatedControl.ControlID = "OpenDocumentButton"
            Return updatedControl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim buttonControl As Telerik.Web.UI.AjaxUpdatedControl = __BuildControl__control25()
            __ctrl.Add(buttonControl)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxSetting
            Dim setting As New Telerik.Web.UI.AjaxSetting()
            ' The button is its own updated control, so its AJAX requests refresh the button
            ' alone.
            setting.AjaxControlID = "OpenDocumentButton"
            __BuildControl__control24(setting.UpdatedControls)
            Return setting
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxSettingsCollection)
            ' Adds four settings in order: the manager, RadGrid1, RadGrid2 and OpenDocumentButton.
            ' Each setting maps one initiating control ID to the controls it refreshes.
            Dim managerSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control13()
            __ctrl.Add(managerSetting)
            Dim grid1Setting As Telerik.Web.UI.AjaxSetting = __BuildControl__control17()
            __ctrl.Add(grid1Setting)
            Dim grid2Setting As Telerik.Web.UI.AjaxSetting = __BuildControl__control20()
            __ctrl.Add(grid2Setting)
            Dim buttonSetting As Telerik.Web.UI.AjaxSetting = __BuildControl__control23()
            __ctrl.Add(buttonSetting)
        End Sub

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadAjaxManager1() As Telerik.Web.UI.RadAjaxManager
            Dim ajaxManager As New Telerik.Web.UI.RadAjaxManager()
            RadAjaxManager1 = ajaxManager
            ' The theme skin is applied right after creation, before the ID and other values are
            ' set, so any value set afterwards overrides the skin's value.
            ajaxManager.ApplyStyleSheetSkin(Me)
            ajaxManager.ID = "RadAjaxManager1"
            ' Written as an attribute string through IAttributeAccessor, not as a typed property.
            ' The typed 3600 timeout lives on RadScriptManager1.
            CType(ajaxManager, System.Web.UI.IAttributeAccessor).SetAttribute("AsyncPostBackTimeout", "3600")
            ' The AJAX settings are filled before the manager is traced and returned, so the
            ' manager is complete when its parent adds it.
            __BuildControl__control12(ajaxManager.AjaxSettings)
            Me.__PageInspector_SetTraceData(New Object() {ajaxManager, Nothing, 9588, 1311, False})
            Return ajaxManager
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As System.Web.UI.LiteralControl
            ' An empty container div with the id d_clip_container3, placed right after the AJAX
            ' manager.
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        <div id=""d_clip_container3""></div>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 10899, 50, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As System.Web.UI.LiteralControl
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 11055, 10, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As System.Web.UI.LiteralControl
            ' This markup leaves two container divs, a table, a row, a cell and a title div open.
            ' __BuildControl__control29 begins by closing the title div and the cell, so
            ' TitleLabel must sit between these two literals.
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf &
                "        <div id=""innerPageContainer"" class=""innerPageContainer"" style=""overflow: visible;"">" & vbCrLf &
                "            <div id=""paddingContainer"" class=""paddingContainer"">" & vbCrLf &
                vbCrLf &
                "            <table style=""border: 0px;"">" & vbCrLf &
                "                <tr>" & vbCrLf &
                "                    <td><div class=""homePageTitle"" style=""padding-right: 15px;"">")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 11165, 307, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlTitleLabel() As System.Web.UI.WebControls.Label
            Dim label As New System.Web.UI.WebControls.Label()
            TitleLabel = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "TitleLabel"
            ' Uses the same CSS class as the div that wraps it, so the label matches the title
            ' styling.
            label.CssClass = "homePageTitle"
            Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 11472, 79, False})
            Return label
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As System.Web.UI.LiteralControl
            ' Closes the title div, cell, row and table opened by __BuildControl__control28, then
            ' adds a full-width line. The innerPageContainer and paddingContainer divs remain open
            ' after it.
            Dim literal As New System.Web.UI.LiteralControl("</div></td>" & vbCrLf &
                "                </tr>" & vbCrLf &
                "            </table>" & vbCrLf &
                "           " & vbCrLf &
                "            <div class=""line"" style=""width: 100%; margin-top: -5px;""></div> " & vbCrLf &
                "                " & vbCrLf &
                "            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 11551, 179, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As System.Web.UI.LiteralControl
            ' A line break between the title area and the content that follows.
            Dim literal As New System.Web.UI.LiteralControl(vbCrLf & "                <br />" & vbCrLf & "                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 11830, 42, True})
            Return literal
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlImage5() As System.Web.UI.WebControls.Image
            Dim infoImage As New System.Web.UI.WebControls.Image()
            Image5 = infoImage
            ' Applied before the other properties, as for the label, so the URL and alignment set
            ' below take precedence over the theme skin.
            infoImage.ApplyStyleSheetSkin(Me)
            infoImage.ID = "Image5"
            ' The "~" path is resolved against the application root when the image renders.
            infoImage.ImageUrl = "~/images/red-info-16.png"
            ' AbsBottom aligns the bottom of the icon with the lowest point of the surrounding
            ' text line.
            infoImage.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
            Me.__PageInspector_SetTraceData(New Object() {infoImage, Nothing, 11872, 99, False})
            Return infoImage
        End Function

    End Class

End Namespace
