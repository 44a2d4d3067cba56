' Stand-in for the commercial control suite's grid table view and columns, written from the
' page's calls: the master table's keys, pager mode and template columns.
Namespace Telerik.Web.UI

    Public Enum GridPagerMode
        NextPrev
    End Enum

    ''' <summary>The pager's settings (MasterTableView.PagerStyle).</summary>
    Public Class GridPagerStyle

        Public Property Mode As GridPagerMode = GridPagerMode.NextPrev

    End Class

    ''' <summary>The grid's table: its columns, its data keys and the keys each row carries for the client.</summary>
    Public Class GridTableView

        Public Property DataKeyNames As String() = New String() {}

        ''' <summary>Each data row carries these fields as attributes data-&lt;name in lower case&gt;.</summary>
        Public Property ClientDataKeyNames As String() = New String() {}

        Public ReadOnly Property PagerStyle As New GridPagerStyle

        Public ReadOnly Property Columns As New GridColumnCollection

    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridTemplateColumn)
    End Class

    ''' <summary>A column whose cells are made from ItemTemplate, one per row.</summary>
    Public Class GridTemplateColumn

        Public Property ItemTemplate As ITemplate

        ''' <summary>The field the column's filter box matches against.</summary>
        Public Property DataField As String = ""

        ''' <summary>Names the column in the grid's postbacks (sort, filter).</summary>
        Public Property UniqueName As String = ""

        ''' <summary>The field a click on the header sorts by; empty: not sortable.</summary>
        Public Property SortExpression As String = ""

        Public Property HeaderText As String = ""

        Public Property DataType As Type = GetType(String)

        ''' <summary>A hidden column has no header, filter box or cells.</summary>
        Public Property Visible As Boolean = True

        Public Property AllowFiltering As Boolean = True

        Public ReadOnly Property HeaderStyle As New TableItemStyle

        Public ReadOnly Property ItemStyle As New TableItemStyle

        Public Property FilterControlWidth As Unit = Unit.Empty

    End Class

End Namespace
