' Stand-in for the Telerik UI controls: the menu and its items. Items are child controls (an item is
' a naming container, its template instantiated into it as soon as it is set), so what the page
' changes on them and on their template's controls survives a postback in view state.
Namespace Telerik.Web.UI

    Public Class RadMenu
        Inherits RadDataBoundControl

        Public ReadOnly Property ExpandAnimation As New AnimationSettings
        Public ReadOnly Property CollapseAnimation As New AnimationSettings
        Public Property ExpandDelay As Integer
        Public Property CollapseDelay As Integer
        Public Property Flow As ItemFlow
        Public Property EnableImagePreloading As Boolean
        Public Property ClickToOpen As Boolean
        Public ReadOnly Property Items As RadMenuItemCollection

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
            Items = New RadMenuItemCollection(Me)
        End Sub

        ' Searches the items of every level; Nothing when no item has the value.
        Public Function FindItemByValue(value As String) As RadMenuItem
            Return RadMenuItemCollection.FindByValue(Items, value)
        End Function

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            MyBase.RenderContents(writer)
            writer.RenderEndTag()
        End Sub
    End Class

    Public Class AnimationSettings
        Public Property Type As AnimationType
    End Class

    Public Class RadMenuItemGroupSettings
        Public Property OffsetX As Integer
        Public Property OffsetY As Integer
        Public Property ExpandDirection As ExpandDirection
    End Class

    Public Class RadMenuItemCollection
        Inherits ChildControlCollection(Of RadMenuItem)

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        Friend Shared Function FindByValue(items As RadMenuItemCollection, value As String) As RadMenuItem
            For Each item As RadMenuItem In items
                If item.Value = value Then Return item
                Dim found As RadMenuItem = FindByValue(item.Items, value)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function
    End Class

    Public Class RadMenuItem
        Inherits WebControl
        Implements INamingContainer

        Private _itemTemplate As ITemplate

        Public Property Value As String
        Public Property ImageUrl As String
        Public ReadOnly Property GroupSettings As New RadMenuItemGroupSettings
        Public ReadOnly Property Items As RadMenuItemCollection

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Li)
            Items = New RadMenuItemCollection(Me)
        End Sub

        Public Property ItemTemplate As ITemplate
            Get
                Return _itemTemplate
            End Get
            Set(value As ITemplate)
                _itemTemplate = value
                value.InstantiateIn(Me)
            End Set
        End Property

        ' The image, then the template's content, then the child items in a list of their own.
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            If Not String.IsNullOrEmpty(ImageUrl) Then
                writer.AddAttribute(HtmlTextWriterAttribute.Src, ResolveClientUrl(ImageUrl))
                writer.AddAttribute(HtmlTextWriterAttribute.Alt, "")
                writer.RenderBeginTag(HtmlTextWriterTag.Img)
                writer.RenderEndTag()
            End If
            If Items.Count = 0 Then
                MyBase.RenderContents(writer)
            Else
                writer.RenderBeginTag(HtmlTextWriterTag.Ul)
                MyBase.RenderContents(writer)
                writer.RenderEndTag()
            End If
        End Sub
    End Class

End Namespace
