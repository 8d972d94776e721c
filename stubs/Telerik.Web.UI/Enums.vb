' Stand-in for the Telerik UI controls: the enumerations the page names, with the members it uses.
Namespace Telerik.Web.UI

    Public Enum AnimationType
        None
    End Enum

    Public Enum ItemFlow
        Vertical
    End Enum

    Public Enum ExpandDirection
        Right
    End Enum

    Public Enum TabStripOrientation
        HorizontalTop
    End Enum

    Public Enum SearchBoxFilter
        Contains
    End Enum

    Public Enum RenderMode
        Lightweight
    End Enum

    ' The page sets this one from a number (33), so it is a set of flags.
    <Flags>
    Public Enum WindowBehaviors
        None = 0
    End Enum

    <Flags>
    Public Enum WindowAutoSizeBehaviors
        None = 0
        WidthProportional = 1
        HeightProportional = 2
    End Enum

End Namespace
