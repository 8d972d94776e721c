' Stand-in for System.Web.UI.HtmlControls.HtmlIframe, which Mono's System.Web lacks.
' It renders an <iframe> with its attributes and style, and its children between the tags.
Namespace System.Web.UI.HtmlControls

    Public Class HtmlIframe
        Inherits HtmlContainerControl

        Public Sub New()
            MyBase.New("iframe")
        End Sub

    End Class

End Namespace
