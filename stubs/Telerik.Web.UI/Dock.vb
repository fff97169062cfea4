' Stand-in for Telerik.Web.UI, written from the page's calls: the dock layout that holds the page's sections.
Namespace Telerik.Web.UI

    Public Enum DockMode
        Docked
    End Enum

    Public Enum DockHandle
        None
    End Enum

    Public Enum RenderMode
        Native
    End Enum

    Public Class RadDock
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        ' Shown in the title bar, which a dock has only with a handle: the page's docks have none (DockHandle.None).
        Public Property Title As String
        Public Property DockMode As DockMode
        Public Property DockHandle As DockHandle
        Public Property DefaultCommands As Dock.DefaultCommands
        Public Property AllowedZones As String()

        ' Made once, as the page builds the dock: the page's Init and Load handlers use controls of other docks' templates.
        Public WriteOnly Property ContentTemplate As ITemplate
            Set(value As ITemplate)
                value.InstantiateIn(Me)
            End Set
        End Property
    End Class

    Public Class RadDockZone
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Property Orientation As Orientation
    End Class

    Public Class RadDockLayout
        Inherits Control

        Public Property Skin As String
        Public Property RenderingMode As RenderMode
    End Class

End Namespace

Namespace Telerik.Web.UI.Dock

    Public Enum DefaultCommands
        None
    End Enum

End Namespace
