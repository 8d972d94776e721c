' Stand-in for the Telerik UI controls: the tab strip and its tabs. The tabs are child controls, so
' their visibility and selection survive a postback in view state.
Namespace Telerik.Web.UI

    Public Class RadTabStrip
        Inherits RadDataBoundControl

        Public Property Orientation As TabStripOrientation
        Public Property CausesValidation As Boolean
        Public Property OnClientTabSelected As String
        Public ReadOnly Property Tabs As RadTabCollection

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
            Tabs = New RadTabCollection(Me)
        End Sub

        ' The index of the selected tab, -1 when none is; setting it selects that tab alone.
        Public Property SelectedIndex As Integer
            Get
                For i As Integer = 0 To Tabs.Count - 1
                    If Tabs(i).Selected Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                For i As Integer = 0 To Tabs.Count - 1
                    Tabs(i).Selected = (i = value)
                Next
            End Set
        End Property

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            MyBase.RenderContents(writer)
            writer.RenderEndTag()
        End Sub
    End Class

    Public Class RadTabCollection
        Inherits ChildControlCollection(Of RadTab)

        Public Sub New(owner As RadTabStrip)
            MyBase.New(owner)
        End Sub
    End Class

    Public Class RadTab
        Inherits WebControl

        Public Property Text As String

        Public Property Selected As Boolean
            Get
                Return CBool(If(ViewState("Selected"), False))
            End Get
            Set(value As Boolean)
                ViewState("Selected") = value
            End Set
        End Property

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Li)
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            If Selected Then writer.AddAttribute(HtmlTextWriterAttribute.Class, "selected")
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            writer.WriteEncodedText(Text)
        End Sub
    End Class

End Namespace
