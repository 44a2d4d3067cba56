' Stand-in for the commercial control suite's assembly Telerik.Web.UI, which no registry here
' serves: the base types of the page's controls, written from the page's own calls.
Namespace Telerik.Web.UI

    ''' <summary>Base of the suite's plain web controls (RadButton and the like).</summary>
    Public MustInherit Class RadWebControl
        Inherits WebControl

        Public Property Skin As String

        ''' <summary>The site has no theme, so a skin ID is only kept.</summary>
        Public Overrides Property SkinID As String
            Get
                Return CStr(ViewState("SkinID"))
            End Get
            Set(value As String)
                ViewState("SkinID") = value
            End Set
        End Property

    End Class

    ''' <summary>Base of the suite's data-bound controls (RadComboBox, RadGrid, RadMenu).</summary>
    Public MustInherit Class RadDataBoundControl
        Inherits DataBoundControl

        Public Property Skin As String

    End Class

    ''' <summary>A data-bound control that holds items (RadComboBox).</summary>
    Public MustInherit Class ControlItemContainer
        Inherits RadDataBoundControl

        Public Property CausesValidation As Boolean = True

    End Class

End Namespace
