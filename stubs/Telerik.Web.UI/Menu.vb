' Stand-in for Telerik.Web.UI, written from the page's calls: the row action menus and the combo boxes.
Namespace Telerik.Web.UI

    ' Calls the client function that a control names (OnClientItemClicking, OnClientSelectedIndexChanging) as
    ' handler(sender, args): args.get_item() has get_text() and get_value(); args.set_cancel(true) stops the postback.
    Friend Module ClientEvent
        Friend Sub Register(page As Page)
            page.ClientScript.RegisterClientScriptBlock(GetType(ClientEvent), "radClientEvent",
                "function radClientEvent(handler, sender, text, value) {" &
                " var cancel = false, item = { get_text: function () { return text; }, get_value: function () { return value; } };" &
                " if (handler) window[handler](sender, { get_item: function () { return item; }, set_cancel: function (c) { cancel = c; } });" &
                " return !cancel; }", True)
        End Sub
    End Module

    Public Enum AnimationType
        OutQuint
    End Enum

    Public Class AnimationSettings
        Public Property Type As AnimationType
        Public Property Duration As Integer
    End Class

    Public Delegate Sub RadMenuEventHandler(sender As Object, e As RadMenuEventArgs)

    Public Class RadMenuEventArgs
        Inherits EventArgs

        Public Sub New(item As RadMenuItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As RadMenuItem
    End Class

    ' Renders every level: an item with children opens them on a click; an enabled PostBack item posts back
    ' __doPostBack('<menu UniqueID>', '<index path>'), e.g. '0:0' for the root item's first child.
    Public Class RadMenu
        Inherits WebControl
        Implements IPostBackEventHandler

        ''' <summary>
        ''' Skin is stored but never used, so no skin styling is rendered, unlike Telerik, which
        ''' styles the control by its skin. The same holds for RadComboBox.Skin.
        ''' </summary>
        Public Property Skin As String
        Public Property OnClientItemClicking As String
        ''' <summary>
        ''' ClickToOpen is stored but never read here: an item with children always opens on a
        ''' click, through a details element. Telerik's RadMenu opens child items on hover unless
        ''' ClickToOpen is true.
        ''' </summary>
        Public Property ClickToOpen As Boolean
        ''' <summary>
        ''' The expand and collapse animation settings are kept but never applied, so menus open and
        ''' close without the animation that Telerik plays.
        ''' </summary>
        Public ReadOnly Property ExpandAnimation As New AnimationSettings
        Public ReadOnly Property CollapseAnimation As New AnimationSettings
        Public ReadOnly Property Items As New RadMenuItemCollection

        Public Event ItemClick As RadMenuEventHandler

        Public Function FindItemByText(text As String) As RadMenuItem
            Return FindItem(Items, text)
        End Function

        Private Shared Function FindItem(items As RadMenuItemCollection, text As String) As RadMenuItem
            For Each item In items
                Dim found = If(item.Text = text, item, FindItem(item.Items, text))
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            ClientEvent.Register(Page)
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID)
            writer.AddAttribute(HtmlTextWriterAttribute.Style, Attributes("style"))
            writer.RenderBeginTag(HtmlTextWriterTag.Div)
            RenderItems(writer, Items, "")
            writer.RenderEndTag()
        End Sub

        Private Sub RenderItems(writer As HtmlTextWriter, items As RadMenuItemCollection, path As String)
            writer.AddAttribute(HtmlTextWriterAttribute.Style, "list-style: none; margin: 0; padding: 0 0 0 8px;")
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For i = 0 To items.Count - 1
                Dim item = items(i)
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                If item.ToolTip <> "" Then writer.AddAttribute(HtmlTextWriterAttribute.Title, item.ToolTip)
                If item.Items.Count > 0 Then
                    writer.RenderBeginTag("details")
                    writer.RenderBeginTag("summary")
                    writer.WriteEncodedText(item.Text)
                    writer.RenderEndTag()
                    RenderItems(writer, item.Items, path & i & ":")
                ElseIf item.Enabled AndAlso item.PostBack Then
                    writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                    writer.AddAttribute(HtmlTextWriterAttribute.Onclick, String.Format("if (radClientEvent({0}, this, {1}, {2})) {3}; return false;",
                        HttpUtility.JavaScriptStringEncode(OnClientItemClicking, True), HttpUtility.JavaScriptStringEncode(item.Text, True),
                        HttpUtility.JavaScriptStringEncode(item.Value, True), Page.ClientScript.GetPostBackEventReference(Me, path & i)), True)
                    writer.RenderBeginTag(HtmlTextWriterTag.A)
                    writer.WriteEncodedText(item.Text)
                Else
                    writer.AddAttribute(HtmlTextWriterAttribute.Style, "color: gray;")
                    writer.RenderBeginTag(HtmlTextWriterTag.Span)
                    writer.WriteEncodedText(item.Text)
                End If
                writer.RenderEndTag()
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub

        Private Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Dim item As RadMenuItem = Nothing
            Dim level = Items
            For Each index In eventArgument.Split(":"c)
                item = level(CInt(index))
                level = item.Items
            Next
            If item.Enabled AndAlso item.PostBack Then RaiseEvent ItemClick(Me, New RadMenuEventArgs(item))
        End Sub
    End Class

    Public Class RadMenuItemCollection
        Inherits List(Of RadMenuItem)
    End Class

    Public Class MenuItemGroupSettings
        Public Property OffsetX As Integer
        Public Property OffsetY As Integer
    End Class

    ' No icon files ship: an item shows its Text, never its images.
    Public Class RadMenuItem
        Inherits WebControl

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ImageUrl As String
        Public Property HoveredImageUrl As String
        Public Property ExpandedImageUrl As String
        Public Property FocusedCssClass As String
        Public Property PostBack As Boolean = True
        ''' <summary>
        ''' GroupSettings offsets and FocusedCssClass are never read in this stub, so child groups
        ''' are not shifted and focused items are not restyled as they are in Telerik.
        ''' </summary>
        Public ReadOnly Property GroupSettings As New MenuItemGroupSettings
        Public ReadOnly Property Items As New RadMenuItemCollection
    End Class

    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs
    End Class

    ' A <select> named by its UniqueID; with AutoPostBack a change posts back __doPostBack('<UniqueID>', '').
    Public Class RadComboBox
        Inherits WebControl
        Implements IPostBackDataHandler

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Select)
        End Sub

        Public Property Skin As String
        Public Property OnClientSelectedIndexChanging As String
        Public Property AutoPostBack As Boolean
        Public ReadOnly Property Items As New RadComboBoxItemCollection

        Public Event SelectedIndexChanged(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs)

        Private Property SelectedIndex As Integer
            Get
                Return If(ViewState("SelectedIndex"), 0)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Public Property SelectedValue As String
            Get
                Return Items(SelectedIndex).Value
            End Get
            Set(value As String)
                SelectedIndex = Items.FindIndex(Function(item) item.Value = value)
            End Set
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            ClientEvent.Register(Page)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            If AutoPostBack Then writer.AddAttribute(HtmlTextWriterAttribute.Onchange, String.Format(
                "if (radClientEvent({0}, this, this.options[this.selectedIndex].text, this.value)) {1}; else this.selectedIndex = {2};",
                HttpUtility.JavaScriptStringEncode(OnClientSelectedIndexChanging, True), Page.ClientScript.GetPostBackEventReference(Me, ""), SelectedIndex), True)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For i = 0 To Items.Count - 1
                If i = SelectedIndex Then writer.AddAttribute(HtmlTextWriterAttribute.Selected, "selected")
                writer.AddAttribute(HtmlTextWriterAttribute.Value, Items(i).Value)
                writer.RenderBeginTag(HtmlTextWriterTag.Option)
                writer.WriteEncodedText(Items(i).Text)
                writer.RenderEndTag()
            Next
        End Sub

        Private Function LoadPostData(postDataKey As String, postCollection As Collections.Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim index = Items.FindIndex(Function(item) item.Value = postCollection(postDataKey))
            If index < 0 OrElse index = SelectedIndex Then Return False
            SelectedIndex = index
            Return True
        End Function

        Private Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs())
        End Sub
    End Class

    Public Class RadComboBoxItemCollection
        Inherits List(Of RadComboBoxItem)
    End Class

    Public Class RadComboBoxItem
        Inherits WebControl

        Private _value As String

        Public Property Text As String = ""
        Public Property ImageUrl As String

        ' An item without a Value has its Text as Value.
        Public Property Value As String
            Get
                Return If(_value, Text)
            End Get
            Set(value As String)
                _value = value
            End Set
        End Property
    End Class

End Namespace
