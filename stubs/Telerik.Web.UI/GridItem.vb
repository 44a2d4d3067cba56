' Stand-in for the commercial control suite's GridItem, written from the page's calls: one data
' row of RadGrid, the binding container of the column templates (Container.DataItem).
Namespace Telerik.Web.UI

    ''' <summary>A data row of the grid; it renders as a &lt;tr&gt; and is the templates' binding container.</summary>
    Public Class GridItem
        Inherits TableRow
        Implements INamingContainer, IDataItemContainer

        Private ReadOnly _dataItem As Object
        Private ReadOnly _dataItemIndex As Integer
        Private ReadOnly _displayIndex As Integer

        Public Sub New(dataItem As Object, dataItemIndex As Integer, displayIndex As Integer)
            _dataItem = dataItem
            _dataItemIndex = dataItemIndex
            _displayIndex = displayIndex
        End Sub

        Public ReadOnly Property DataItem As Object Implements IDataItemContainer.DataItem
            Get
                Return _dataItem
            End Get
        End Property

        Public ReadOnly Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex
            Get
                Return _dataItemIndex
            End Get
        End Property

        Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
            Get
                Return _displayIndex
            End Get
        End Property

    End Class

End Namespace
