' Stand-in for the Telerik UI controls: the base of the skinned controls, holding the skin settings.
Namespace Telerik.Web.UI

    Public MustInherit Class RadDataBoundControl
        Inherits WebControl

        Public Property Skin As String
        Public Property EnableEmbeddedSkins As Boolean = True

        Protected Sub New(tag As HtmlTextWriterTag)
            MyBase.New(tag)
        End Sub

    End Class

End Namespace
