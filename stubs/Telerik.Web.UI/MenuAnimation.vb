' Stand-in for the commercial control suite's animation settings (RadMenu's expand and collapse
' animations, the grid's filter menu), written from the page's calls. The stand-ins open and close
' at once, so the settings are only kept.
Namespace Telerik.Web.UI

    Public Enum AnimationType
        None
        OutQuint
    End Enum

    Public Class AnimationSettings

        Public Property Type As AnimationType = AnimationType.None

        ''' <summary>Milliseconds.</summary>
        Public Property Duration As Integer

    End Class

End Namespace
