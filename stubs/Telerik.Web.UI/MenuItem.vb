' Stand-in for the commercial control suite's RadMenuItem and its collection, group settings and
' click event, written from the page's calls.
Namespace Telerik.Web.UI

    Public Delegate Sub RadMenuEventHandler(sender As Object, e As RadMenuEventArgs)

    Public Class RadMenuEventArgs
        Inherits EventArgs

        Private ReadOnly _item As RadMenuItem

        Public Sub New(item As RadMenuItem)
            _item = item
        End Sub

        ''' <summary>The clicked item, its Value as the client left it.</summary>
        Public ReadOnly Property Item As RadMenuItem
            Get
                Return _item
            End Get
        End Property

    End Class

    Public Class RadMenuItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadMenuItem)
    End Class

    ''' <summary>Where an item's child items open, relative to the item.</summary>
    Public Class MenuItemGroupSettings

        Public Property OffsetX As Integer

        Public Property OffsetY As Integer

    End Class

    ''' <summary>
    ''' A menu item. Its Attributes render on its &lt;li&gt;; an item with child items opens them, any
    ''' other item is clicked (and posts back unless PostBack is False).
    ''' </summary>
    Public Class RadMenuItem
        Inherits WebControl

        Public Property Text As String = ""

        Public Property Value As String = ""

        Public Property ImageUrl As String = ""

        Public Property HoveredImageUrl As String = ""

        Public Property ExpandedImageUrl As String = ""

        ''' <summary>The class the item's link takes while it has the focus.</summary>
        Public Property FocusedCssClass As String = ""

        Public Property PostBack As Boolean = True

        Public ReadOnly Property GroupSettings As New MenuItemGroupSettings

        Public ReadOnly Property Items As New RadMenuItemCollection

    End Class

End Namespace
