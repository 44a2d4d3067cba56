' Stand-in for the commercial control suite's RadCodeBlock, written from the page's calls: a plain
' control whose content is written by the render method the page gives it
' (SetRenderMethodDelegate); it adds no markup of its own.
Namespace Telerik.Web.UI

    Public Class RadCodeBlock
        Inherits Control
    End Class

End Namespace
