' Builds one stretch of the host folder page's control tree: a hidden subscription alert and the
' opening of a Folder Properties fieldset whose caption and value pairs cover site location,
' folder name with description, permalink and permission model, followed by an "Adding Hosts into
' Folder" section with host name match, host type, tag match and database server. Each function
' builds one control, stores each server control in the page field of the same name, and passes it
' to __PageInspector_SetTraceData before returning it. Literal controls carry the raw HTML that
' opens and closes the table cells around the labels, so the markup only nests correctly when the
' fragments are added to a parent in the interleaved order their numbers and positions here
' follow. __BuildControlSubscriptionAlert is the one builder that attaches children itself; every
' other function returns a standalone control for a parent to add in sequence.
Namespace ASP
Partial Public Class hosts_folder_aspx
    Inherits Global.hosts_folder

    ''' <summary>
    ''' Returns the message text placed after the icon inside SubscriptionAlert. LiteralControl
    ''' writes its text to the response as is, so "&amp;nbsp;" reaches the browser as an HTML entity
    ''' and gives one hard space between the icon and the message. The leading line break and
    ''' indentation affect only the page source.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control31() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "" & vbCrLf &
            "                &nbsp;Your license subscription for Remote Site Locations has " &
            "expired prevent access to multiple features on this page." & vbCrLf &
            "            ")

        ' Registers the finished literal with the page before handing it back. Across this class,
        ' literal builders pass True as the last array element and server-control builders pass
        ' False, so a new builder should follow the same pairing.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 11971, 151, True})
        __BuildControl__control31 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the subscription alert container, a div holding three children: the leading literal
    ''' from __BuildControl__control30, the image from __BuildControlImage5 and the message from
    ''' __BuildControl__control31. The children are appended in that order, and child order is
    ''' render order, so the icon always sits between the leading literal and the message text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSubscriptionAlert() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parent As System.Web.UI.HtmlControls.HtmlGenericControl

        __parent = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The div is stored in the page field before its ID, visibility or children are set, so
        ' page code holding SubscriptionAlert reaches the same fully built instance.
        Me.SubscriptionAlert = __parent
        __parent.ID = "SubscriptionAlert"
        ' With Visible set to False the server renders neither the div nor any of its children,
        ' rather than hiding them with CSS. Client script therefore cannot reveal the alert; page
        ' code has to set SubscriptionAlert.Visible to True during the request.
        __parent.Visible = False
        ' The style is written as a raw attribute through IAttributeAccessor because
        ' HtmlGenericControl exposes no typed style properties for it. The two string pieces join
        ' into the single declaration "padding-left: 20px; float: left;", which floats the alert
        ' left with a 20px inset.
        CType(__parent, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding" &
        "-left: 20px; float: left;")

        ' The first child is built and added before the image and the message, because
        ' AddParsedSubObject appends to the end of the Controls collection and reordering these
        ' calls would reorder the rendered output.
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control30()
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        Dim __ctrl3 As System.Web.UI.LiteralControl
        ' Adding children through IParserAccessor.AddParsedSubObject appends each one to the div's
        ' Controls collection, the same path used when markup is parsed into child controls.
        Dim __accessor As System.Web.UI.IParserAccessor = __parent
        __accessor.AddParsedSubObject(__ctrl1)
        __ctrl2 = __BuildControlImage5()
        __accessor.AddParsedSubObject(__ctrl2)
        __ctrl3 = __BuildControl__control31()
        __accessor.AddParsedSubObject(__ctrl3)

        ' Registration happens only after all three children are attached, so the alert is passed
        ' on as a complete subtree.
        Me.__PageInspector_SetTraceData(New Object() {__parent, Nothing, 11730, 398, False})

        __BuildControlSubscriptionAlert = __parent
    End Function

    ''' <summary>
    ''' Returns a whitespace-only literal made of line breaks and indentation. Removing it would
    ''' change only the spacing in the page source, not the layout, because browsers collapse this
    ''' whitespace between elements.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control32() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "" & vbCrLf &
            "                           " & vbCrLf &
            "                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12128, 47, True})
        __BuildControl__control32 = __ctrl
    End Function

    ''' <summary>
    ''' Opens a full-width table and its first row and leaves both open. The fragments that follow
    ''' must supply the matching closing tags, or the browser will nest the later markup inside this
    ''' row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control33() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "" & vbCrLf &
            "                    <table style=""width: 100%;"">" & vbCrLf &
            "                        <tr>" & vbCrLf &
            "                            ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12274, 110, True})
        __BuildControl__control33 = __ctrl
    End Function

    ''' <summary>
    ''' Returns a short whitespace literal: one line break plus indentation, used as a spacer
    ''' between neighbouring controls in the tree.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control34() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "" & vbCrLf &
            "                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 12452, 34, True})
        __BuildControl__control34 = __ctrl
    End Function

    ''' <summary>
    ''' Returns a whitespace literal like its neighbours, but it is the only literal here whose
    ''' TemplateControl is set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control37() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "" & vbCrLf &
            "                                            ")

        ' Setting TemplateControl gives this literal a reference to this page as the template that
        ' contains it; no other literal in this class sets the property.
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13036, 46, True})
        __BuildControl__control37 = __ctrl
    End Function

    ''' <summary>
    ''' Opens the Folder Properties fieldset with its legend, a padded div and a borderless table,
    ''' then stops inside the first caption cell. The div padding "5px 10px 5px 10px" reads top 5,
    ''' right 10, bottom 5, left 10, so the table is inset 10px from each side of the fieldset.
    ''' Label12 renders into the open 135px-wide cell next.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control38() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "" & vbCrLf &
            "                                                " & vbCrLf &
            "                                                <fieldset style=""width: 100%; padding:" &
            " 0;"">" & vbCrLf &
            "                                                    <legend class=""title"" style=""mar" &
            "gin-left: 10px;"">Folder Properties</legend>" & vbCrLf &
            "" & vbCrLf &
            "                                                    <div style=""padding: 5px 10px 5p" &
            "x 10px;"">" & vbCrLf &
            "" & vbCrLf &
            "                                                        <table style=""border: 0; pad" &
            "ding: 0px;"">" & vbCrLf &
            "                                                             <tr>" & vbCrLf &
            "                                                                 <td style=""height:" &
            " 20px; width: 135px;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13159, 643, True})
        __BuildControl__control38 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the fixed "Site Location" caption. ApplyStyleSheetSkin runs before Text and ForeColor
    ''' are assigned, so these explicit values override whatever the page's stylesheet theme sets
    ''' for labels. The same order holds in every label builder below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel12() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.Label12 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label12"
        __ctrl.Text = "Site Location"
        __ctrl.ForeColor = System.Drawing.Color.Black
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13802, 90, False})
        __BuildControlLabel12 = __ctrl
    End Function

    ''' <summary>
    ''' Places the " : " separator after the caption, closes the caption cell and opens the
    ''' 20px-high value cell that will hold the site icon and the SiteLocation label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control39() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            " : </td>" & vbCrLf &
            "                                                                <td style=""height: " &
            "20px;"">" & vbCrLf &
            "                                                                     ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 13892, 171, True})
        __BuildControl__control39 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the clickable building icon shown before the site location value. An ImageButton
    ''' submits the form when clicked; with CausesValidation set to False that postback skips the
    ''' page's validators, so the click still reaches the server when other inputs on the page are
    ''' invalid.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSitesImage() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton
        Me.SitesImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SitesImage"
        ' The "~/" prefix is resolved against the application root when the control renders, so
        ' the icon path stays correct from any folder depth.
        __ctrl.ImageUrl = "~/images/black-building-16.png"
        __ctrl.CausesValidation = False
        ' A raw style attribute shifts the icon 3px down so it lines up with the label text beside
        ' it. The two string pieces join into "margin-top: 3px;".
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 3p" &
        "x;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14063, 141, False})
        __BuildControlSitesImage = __ctrl
    End Function

    ''' <summary>
    ''' Inserts one hard space between the site icon and the SiteLocation label so the two do not
    ''' touch.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control40() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "&nbsp;" & vbCrLf &
            "                                                                     ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14204, 77, True})
        __BuildControl__control40 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the site location value label. No Text is set here, so it renders empty until page
    ''' code fills SiteLocation.Text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSiteLocation() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.SiteLocation = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SiteLocation"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14281, 56, False})
        __BuildControlSiteLocation = __ctrl
    End Function

    ''' <summary>
    ''' Closes the site location row and opens the second row's caption cell. That cell uses
    ''' min-width rather than width plus top alignment, so the caption stays at 135px or wider and
    ''' keeps to the top line when the value cell grows taller.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control41() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "" & vbCrLf &
            "                                                                </td>" & vbCrLf &
            "                                                            </tr>" & vbCrLf &
            "                                                            <tr>" & vbCrLf &
            "                                                                <td style=""height:" &
            " 20px; min-width: 135px; vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14337, 335, True})
        __BuildControl__control41 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the fixed "Folder Name" caption in black, using the same skin-then-override order as
    ''' the other captions.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel1() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.Label1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label1"
        __ctrl.Text = "Folder Name"
        __ctrl.ForeColor = System.Drawing.Color.Black
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14672, 87, False})
        __BuildControlLabel1 = __ctrl
    End Function

    ''' <summary>
    ''' Closes the Folder Name caption cell with the " : " separator and opens a top-aligned value
    ''' cell that HostName and Description will share.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control42() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            " : " & vbCrLf &
            "                                                                </td>" & vbCrLf &
            "                                                                <td style=""height:" &
            " 20px; vertical-align: top;"">" & vbCrLf &
            "                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 14759, 257, True})
        __BuildControl__control42 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the value label that sits in the Folder Name row. Its Text is left unset, so the page
    ''' must assign it for anything to appear.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHostName() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.HostName = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostName"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15016, 52, False})
        __BuildControlHostName = __ctrl
    End Function

    ''' <summary>
    ''' Inserts a hard space so that HostName and Description, which share one cell, render with a
    ''' gap between them.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control43() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "" & vbCrLf &
            "                                                                    &nbsp;" & vbCrLf &
            "                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15068, 146, True})
        __BuildControl__control43 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the second value label of the Folder Name row, rendered after HostName in the same
    ''' cell. Like HostName it has no preset text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDescription() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.Description = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Description"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15214, 55, False})
        __BuildControlDescription = __ctrl
    End Function

    ''' <summary>
    ''' Repeats the exact markup of __BuildControl__control41: it closes the current row and opens
    ''' the next caption cell with min-width 135px and top alignment, this time for the Permalink
    ''' row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control44() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "" & vbCrLf &
            "                                                                </td>" & vbCrLf &
            "                                                            </tr>" & vbCrLf &
            "                                                            <tr>" & vbCrLf &
            "                                                                <td style=""height:" &
            " 20px; min-width: 135px; vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15269, 335, True})
        __BuildControl__control44 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the fixed "Permalink" caption in black.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.Label2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label2"
        __ctrl.Text = "Permalink"
        __ctrl.ForeColor = System.Drawing.Color.Black
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15604, 85, False})
        __BuildControlLabel2 = __ctrl
    End Function

    ''' <summary>
    ''' Closes the Permalink caption cell and opens a value cell that contains a nested table with
    ''' cellpadding and cellspacing of 0, so the permalink text and the element beside it sit flush.
    ''' The fragment stops inside that table's first cell, where the Permalink label goes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control45() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            " : " & vbCrLf &
            "                                                                </td>" & vbCrLf &
            "                                                                <td style=""height:" &
            " 20px; vertical-align: top;"">" & vbCrLf &
            "                                                                    <table cellpaddin" &
            "g=""0"" cellspacing=""0"">" & vbCrLf &
            "                                                                        <tr>" & vbCrLf &
            "                                                                            <td>")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 15689, 456, True})
        __BuildControl__control45 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the permalink value label, rendered in the first cell of the nested table. Its text
    ''' is left unset here.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPermalink() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.Permalink = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Permalink"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16145, 53, False})
        __BuildControlPermalink = __ctrl
    End Function

    ''' <summary>
    ''' Closes the permalink cell and opens the second nested cell with a div offset 20px left and
    ''' 3px down. d_clip_button renders inside that div, so the gap between the link and the button
    ''' comes from this margin.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control46() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "</td>" & vbCrLf &
            "                                                                            <td><div s" &
            "tyle=""margin-left: 20px; margin-top: 3px;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16198, 136, True})
        __BuildControl__control46 = __ctrl
    End Function

    ''' <summary>
    ''' Builds an empty server-side div that has the class "multiple" and no children. Unlike the
    ''' labels it takes no skin, and it is only reachable from page code through the d_clip_button
    ''' field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControld_clip_button() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parent As System.Web.UI.HtmlControls.HtmlGenericControl

        __parent = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.d_clip_button = __parent
        ' The class is written as a raw attribute because HtmlGenericControl has no CssClass
        ' property. Any styling therefore comes from a stylesheet rule for the "multiple" class.
        CType(__parent, System.Web.UI.IAttributeAccessor).SetAttribute("class", "multiple")
        __parent.ID = "d_clip_button"
        Me.__PageInspector_SetTraceData(New Object() {__parent, Nothing, 16334, 62, False})

        __BuildControld_clip_button = __parent
    End Function

    ''' <summary>
    ''' Closes, in order, the offset div, its cell, the nested row and table, the Permalink value
    ''' cell and the row, then opens the Permission Model caption cell. That cell uses a fixed width
    ''' of 135px rather than min-width, and top alignment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control47() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "</div></td>" & vbCrLf &
            "                                                                        </tr>" & vbCrLf &
            "                                                                    </table>" & vbCrLf &
            "                                                                </td>" & vbCrLf &
            "                                                            </tr>" & vbCrLf &
            "                                                            <tr>" & vbCrLf &
            "                                                                <td style=""height: " &
            "20px; width: 135px; vertical-align: top;"">")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16396, 499, True})
        __BuildControl__control47 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the fixed "Permission Model" caption in black.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel5() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.Label5 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label5"
        __ctrl.Text = "Permission Model"
        __ctrl.ForeColor = System.Drawing.Color.Black
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16895, 92, False})
        __BuildControlLabel5 = __ctrl
    End Function

    ''' <summary>
    ''' Closes the Permission Model caption cell with the " : " separator and opens the value cell
    ''' for the icon and the PermissionModel label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control48() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            " : " & vbCrLf &
            "                                                                </td>" & vbCrLf &
            "                                                                <td style=""height:" &
            " 20px; vertical-align: top;"">" & vbCrLf &
            "                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 16987, 257, True})
        __BuildControl__control48 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the clickable folder icon for the permission model row. Like SitesImage it posts back
    ''' without validation. It uses ImageAlign AbsBottom, which lines the icon's bottom up with the
    ''' bottom of the lowest element on the line, instead of the margin offset SitesImage uses.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPermissionModelImage() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton
        Me.PermissionModelImage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PermissionModelImage"
        __ctrl.ImageUrl = "~/images/folder_i.png"
        __ctrl.CausesValidation = False
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 17244, 140, False})
        __BuildControlPermissionModelImage = __ctrl
    End Function

    ''' <summary>
    ''' Inserts one hard space between PermissionModelImage and the PermissionModel label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control49() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "&nbsp;" & vbCrLf &
            "                                                                    ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 17384, 76, True})
        __BuildControl__control49 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the permission model value label. Its text is not set here, so it renders empty until
    ''' the page assigns it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPermissionModel() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.PermissionModel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "PermissionModel"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 17460, 59, False})
        __BuildControlPermissionModel = __ctrl
    End Function

    ''' <summary>
    ''' Closes the folder properties table and adds the "Adding Hosts into Folder" heading with 15px
    ''' top padding. It then opens a borderless outer table whose first column takes 50% of the
    ''' width, a nested table inside that column, and a 160px top-aligned caption cell for the first
    ''' matching rule. The fieldset and its padded div stay open through the rest of the section.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control50() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "" & vbCrLf &
            "                                                                </td>" & vbCrLf &
            "                                                            </tr>" & vbCrLf &
            "                                                        </table>" & vbCrLf &
            "" & vbCrLf &
            "                                                        <div class=""title"" style=""pa" &
            "dding-top: 15px;"">Adding Hosts into Folder</div>" & vbCrLf &
            "" & vbCrLf &
            "                                                        <table style=""border: 0; paddi" &
            "ng: 0px;"">" & vbCrLf &
            "                                                            <tr>" & vbCrLf &
            "                                                                <td style=""vertical-" &
            "align: top; width: 50%;"">" & vbCrLf &
            "                                                                    <table style=""bo" &
            "rder: 0; padding: 0px;"">" & vbCrLf &
            "                                                                        <tr>" & vbCrLf &
            "                                                                            <td sty" &
            "le=""height: 20px; width: 160px; vertical-align: top;"">" & vbCrLf &
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 17519, 1026, True})
        __BuildControl__control50 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the fixed "Host Name or Title Match" caption in black; it is the widest caption in
    ''' this file and fits the 160px caption cells of the left column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel13() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.Label13 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label13"
        __ctrl.Text = "Host Name or Title Match"
        __ctrl.ForeColor = System.Drawing.Color.Black
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18545, 101, False})
        __BuildControlLabel13 = __ctrl
    End Function

    ''' <summary>
    ''' Begins with a bare line break, so the ": " separator follows the caption after a line break
    ''' and indentation, which a browser renders as a single space before the colon. It then closes
    ''' the caption cell and opens the top-aligned value cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control51() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            vbCrLf &
            "                                                                                : </t" &
            "d>" & vbCrLf &
            "                                                                            <td style" &
            "=""height: 20px; vertical-align: top;"">" & vbCrLf &
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18646, 296, True})
        __BuildControl__control51 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the host name match value label, placed in the left column's first value cell. Its
    ''' text is left unset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHostNameMatch() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.HostNameMatch = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostNameMatch"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18942, 57, False})
        __BuildControlHostNameMatch = __ctrl
    End Function

    ''' <summary>
    ''' Closes the host name match row and opens the second row of the left column, again with a
    ''' 160px top-aligned caption cell, keeping the two captions in that column the same width.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control52() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "" & vbCrLf &
            "                                                                            </td>" & vbCrLf &
            "                                                                        </tr>" & vbCrLf &
            "                                                                        <tr>" & vbCrLf &
            "                                                                            <td sty" &
            "le=""height: 20px; width: 160px; vertical-align: top;"">" & vbCrLf &
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 18999, 461, True})
        __BuildControl__control52 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the fixed "Host Type" caption in black.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel14() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.Label14 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label14"
        __ctrl.Text = "Host Type"
        __ctrl.ForeColor = System.Drawing.Color.Black
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19460, 86, False})
        __BuildControlLabel14 = __ctrl
    End Function

    ''' <summary>
    ''' Uses the same separator-and-cell markup as the other separators in this section: line break,
    ''' ": ", then the close of the caption cell and the open of a top-aligned value cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control53() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            vbCrLf &
            "                                                                                : " & vbCrLf &
            "                                                                            </td>" & vbCrLf &
            "                                                                            <td style" &
            "=""height: 20px; vertical-align: top;"">" & vbCrLf &
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19546, 374, True})
        __BuildControl__control53 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the host type value label in the left column's second row. Its text is left unset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHostType() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.HostType = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "HostType"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19920, 52, False})
        __BuildControlHostType = __ctrl
    End Function

    ''' <summary>
    ''' Ends the left column and builds the right one. The 20px spacer cell holds "&amp;nbsp;" so
    ''' the otherwise empty cell still renders with its size. The two outer columns are 50% each
    ''' with the spacer between them. The right column's nested table opens with a 120px caption
    ''' cell, 40px narrower than the left column's captions.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control54() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "" & vbCrLf &
            "                                                                            </td>" & vbCrLf &
            "                                                                        </tr>" & vbCrLf &
            "                                                                    </table>" & vbCrLf &
            "                                                                </td>" & vbCrLf &
            "                                                                <td style=""height: 25" &
            "px; width: 20px;"">&nbsp;</td>" & vbCrLf &
            "                                                                <td style=""vertical-a" &
            "lign: top; width: 50%;"">" & vbCrLf &
            "                                                                    <table style=""bo" &
            "rder: 0; padding: 0px;"">" & vbCrLf &
            "                                                                        <tr>" & vbCrLf &
            "                                                                            <td sty" &
            "le=""height: 20px; width: 120px; vertical-align: top;"">" & vbCrLf &
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 19972, 947, True})
        __BuildControl__control54 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the fixed "Tag Match" caption in black, the first caption of the right column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel17() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.Label17 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label17"
        __ctrl.Text = "Tag Match"
        __ctrl.ForeColor = System.Drawing.Color.Black
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 20919, 86, False})
        __BuildControlLabel17 = __ctrl
    End Function

    ''' <summary>
    ''' Same separator markup as in the left column: it closes the Tag Match caption cell and opens
    ''' its top-aligned value cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control55() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            vbCrLf &
            "                                                                                : " & vbCrLf &
            "                                                                            </td>" & vbCrLf &
            "                                                                            <td style" &
            "=""height: 20px; vertical-align: top;"">" & vbCrLf &
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21005, 374, True})
        __BuildControl__control55 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the tag match value label in the right column's first row. Its text is left unset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTagMatch() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.TagMatch = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TagMatch"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21379, 52, False})
        __BuildControlTagMatch = __ctrl
    End Function

    ''' <summary>
    ''' Ends the tag match row and opens the right column's second row with another 120px
    ''' top-aligned caption cell, matching the first caption in that column.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control56() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl

        __ctrl = New System.Web.UI.LiteralControl(
            "" & vbCrLf &
            "                                                                        </tr>" & vbCrLf &
            "                                                                        <tr>" & vbCrLf &
            "                                                                            <td sty" &
            "le=""height: 20px; width: 120px; vertical-align: top;"">" & vbCrLf &
            "                                                                                ")

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21431, 378, True})
        __BuildControl__control56 = __ctrl
    End Function

    ''' <summary>
    ''' Builds the fixed "Database Server" caption in black. It is the last control built here, and
    ''' at this point the right column's second caption cell, the nested and outer tables, the
    ''' padded div and the fieldset are all still open.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel18() As System.Web.UI.WebControls.Label
        Dim __ctrl As System.Web.UI.WebControls.Label

        __ctrl = New System.Web.UI.WebControls.Label
        Me.Label18 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label18"
        __ctrl.Text = "Database Server"
        __ctrl.ForeColor = System.Drawing.Color.Black
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 21809, 92, False})
        __BuildControlLabel18 = __ctrl
    End Function

End Class
End Namespace
