' Stand-in for the Telerik UI controls: the code block, the AJAX panel, the script manager and the
' window manager. Without a client library a trigger's request is a plain full postback, so these
' hold their settings and render only what the page puts in them.
Namespace Telerik.Web.UI

    ' Renders its children, or the render-method delegate where one is set (Control does both).
    Public Class RadCodeBlock
        Inherits Control
    End Class

    Public Class RadAjaxPanel
        Inherits WebControl

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub
    End Class

    Public Class RadScriptManager
        Inherits Control

        Public Property AsyncPostBackTimeout As Integer
    End Class

    ' No window is open on load, so nothing is rendered.
    Public Class RadWindowManager
        Inherits RadDataBoundControl

        Public Property VisibleStatusbar As Boolean
        Public Property Modal As Boolean
        Public Property Behaviors As WindowBehaviors
        Public Property VisibleTitlebar As Boolean
        Public Property AutoSizeBehaviors As WindowAutoSizeBehaviors
        Public Property ShowContentDuringLoad As Boolean
        Public Property ReloadOnShow As Boolean
        Public Property VisibleOnPageLoad As Boolean
        Public Property DestroyOnClose As Boolean
        Public Property KeepInScreenBounds As Boolean
        Public Property OnClientClose As String
        Public Property OnClientDragStart As String

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub
    End Class

End Namespace
