' Stand-in for the Telerik UI controls: the list view. It raises NeedDataSource when it must bind (a
' request that has no items yet, and Rebind), then instantiates ItemTemplate once per data row into a
' data item that it adds to the tree and data-binds.
Imports System.Collections
Imports System.ComponentModel

Namespace Telerik.Web.UI

    Public Class RadListView
        Inherits RadDataBoundControl

        Private _bound As Boolean

        Public Property ItemTemplate As ITemplate
        Public Property RenderMode As RenderMode
        Public Property AllowPaging As Boolean
        Public Property DataSource As Object

        Public Event NeedDataSource As EventHandler(Of RadListViewNeedDataSourceEventArgs)

        Public Sub New()
            MyBase.New(HtmlTextWriterTag.Div)
        End Sub

        Public Sub Rebind()
            RaiseEvent NeedDataSource(Me, New RadListViewNeedDataSourceEventArgs())
            Controls.Clear()
            Dim rows As IEnumerable = If(TypeOf DataSource Is IListSource, CType(DataSource, IListSource).GetList(), CType(DataSource, IEnumerable))
            If rows IsNot Nothing Then
                Dim index As Integer = 0
                For Each row As Object In rows
                    Dim item As New RadListViewDataItem(row, index)
                    item.EnableViewState = False
                    ItemTemplate.InstantiateIn(item)
                    Controls.Add(item)
                    item.DataBind()
                    index += 1
                Next
            End If
            _bound = True
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            If Not _bound Then Rebind()
            MyBase.OnPreRender(e)
        End Sub
    End Class

    Public Class RadListViewNeedDataSourceEventArgs
        Inherits EventArgs
    End Class

    Public Class RadListViewDataItem
        Inherits Control
        Implements INamingContainer, IDataItemContainer

        Private ReadOnly _dataItem As Object
        Private ReadOnly _index As Integer

        Public Sub New(dataItem As Object, index As Integer)
            _dataItem = dataItem
            _index = index
        End Sub

        Public ReadOnly Property DataItem As Object Implements IDataItemContainer.DataItem
            Get
                Return _dataItem
            End Get
        End Property

        Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex
            Get
                Return _index
            End Get
        End Property

        Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
            Get
                Return _index
            End Get
        End Property
    End Class

End Namespace
