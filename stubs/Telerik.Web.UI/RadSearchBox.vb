' Stand-in for the Telerik UI controls: the search box, a text input with the empty message as its
' placeholder.
Namespace Telerik.Web.UI

    Public Class RadSearchBox
        Inherits RadDataBoundControl

        Public Property EmptyMessage As String
        Public Property EnableAutoComplete As Boolean
        Public Property Filter As SearchBoxFilter
        Public Property OnClientSearch As String

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Input)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "text")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute("placeholder", EmptyMessage)
        End Sub
    End Class

End Namespace
