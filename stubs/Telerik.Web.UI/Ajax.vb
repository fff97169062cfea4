' Stand-in for Telerik.Web.UI, written from the page's calls: script manager, AJAX manager and panels.
' Every postback is a full postback here; the AJAX settings are kept but not acted on.
Namespace Telerik.Web.UI

    Public Class RadScriptManager
        Inherits ScriptManager
    End Class

    ' Raises AjaxRequest for a postback aimed at it: __doPostBack('<UniqueID>', argument).
    Public Class RadAjaxManager
        Inherits WebControl
        Implements IPostBackEventHandler

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection

        Public Event AjaxRequest(sender As Object, e As AjaxRequestEventArgs)

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            ' The page's own script posts back to it, so __doPostBack must be there.
            Page.ClientScript.GetPostBackEventReference(Me, "")
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub

        Private Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            RaiseEvent AjaxRequest(Me, New AjaxRequestEventArgs())
        End Sub
    End Class

    Public Class AjaxRequestEventArgs
        Inherits EventArgs
    End Class

    Public Class AjaxSettingsCollection
        Inherits List(Of AjaxSetting)
    End Class

    Public Class AjaxSetting
        Public Property AjaxControlID As String
        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection
    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits List(Of AjaxUpdatedControl)
    End Class

    Public Class AjaxUpdatedControl
        Public Property ControlID As String
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode
    End Class

    Public Class RadAjaxPanel
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub
    End Class

    ' Renders through the delegate that the page sets with SetRenderMethodDelegate.
    Public Class RadCodeBlock
        Inherits Control
    End Class

End Namespace

Namespace Telerik.Web

    Public NotInheritable Class SkinRegistrar
        Public Shared Function GetWebResourceUrl(page As Page, type As Type, resourceName As String) As String
            Return page.ClientScript.GetWebResourceUrl(type, resourceName)
        End Function
    End Class

End Namespace
