' Stand-in for the Telerik UI controls: a collection of items (tabs, menu items) that are also the
' owner's child controls, added after its other children, so they render and keep their view state as controls.
Imports System.Collections.ObjectModel

Namespace Telerik.Web.UI

    Public Class ChildControlCollection(Of T As Control)
        Inherits Collection(Of T)

        Private ReadOnly Owner As Control

        Public Sub New(owner As Control)
            Me.Owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            Owner.Controls.Add(item)
        End Sub
    End Class

End Namespace
