' Stand-in for the commercial control suite's grid settings, written from the page's calls.
' Only CaseSensitive (filtering) and EnableRowHoverStyle (a class on the table) change what the
' grid does; the client-side reorder, resize and selection settings are kept as given.
Namespace Telerik.Web.UI

    Public Class GridGroupingSettings

        ''' <summary>False: the column filters match without regard to case.</summary>
        Public Property CaseSensitive As Boolean = True

    End Class

    Public Class GridClientSettings

        Public Enum GridColumnsReorderMethod
            Reorder
        End Enum

        Public Property AllowColumnsReorder As Boolean

        Public Property ReorderColumnsOnClient As Boolean

        Public Property ColumnsReorderMethod As GridColumnsReorderMethod = GridColumnsReorderMethod.Reorder

        ''' <summary>Adds the class rgHoverRows to the grid's table.</summary>
        Public Property EnableRowHoverStyle As Boolean

        Public ReadOnly Property Selecting As New GridSelecting

        Public ReadOnly Property Resizing As New GridResizing

    End Class

    Public Class GridSelecting

        Public Property AllowRowSelect As Boolean

    End Class

    Public Class GridResizing

        Public Property AllowResizeToFit As Boolean

        Public Property AllowColumnResize As Boolean

        Public Property AllowRowResize As Boolean

        Public Property ResizeGridOnColumnResize As Boolean

        Public Property ClipCellContentOnResize As Boolean

        Public Property EnableRealTimeResize As Boolean

    End Class

    ''' <summary>The filter boxes match by "contains", so the filter menu's settings are only kept.</summary>
    Public Class GridFilterMenu

        Public Property Skin As String

        Public Property EnableTheming As Boolean = True

        Public ReadOnly Property CollapseAnimation As New AnimationSettings

    End Class

End Namespace
