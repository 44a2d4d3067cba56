' Stand-in for the commercial control suite's RadScriptManager, written from the page's calls: the
' ordinary ASP.NET ScriptManager (AsyncPostBackTimeout, and ScriptManager.RegisterStartupScript
' finds it), with nothing added.
Namespace Telerik.Web.UI

    Public Class RadScriptManager
        Inherits System.Web.UI.ScriptManager
    End Class

End Namespace
