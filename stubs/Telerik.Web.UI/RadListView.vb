' Stand-in for Telerik's RadListView: when data-bound, one RadListViewDataItem per data item, with
' the ItemTemplate instantiated in it.
Public Class RadListView
    Inherits RadDataBoundControl

    Public Property ItemTemplate As ITemplate
    Public Property RenderMode As RenderMode
    Public Property AllowPaging As Boolean
    Public Property DataSource As Object

    Public Overrides Sub DataBind()
        Controls.Clear()
        Dim data As Object = DataSource
        If TypeOf data Is System.ComponentModel.IListSource Then data = DirectCast(data, System.ComponentModel.IListSource).GetList()
        Dim index As Integer = 0
        For Each dataItem As Object In DirectCast(data, IEnumerable)
            Dim item As New RadListViewDataItem(dataItem, index)
            ItemTemplate.InstantiateIn(item)
            Controls.Add(item)
            item.DataBind()
            index += 1
        Next
    End Sub
End Class

' One item of a RadListView: the container that the page's Eval calls read.
Public Class RadListViewDataItem
    Inherits Control
    Implements IDataItemContainer

    Public Sub New(dataItem As Object, index As Integer)
        Me.DataItem = dataItem
        DataItemIndex = index
    End Sub

    Public ReadOnly Property DataItem As Object Implements IDataItemContainer.DataItem
    Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex

    Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
        Get
            Return DataItemIndex
        End Get
    End Property
End Class
