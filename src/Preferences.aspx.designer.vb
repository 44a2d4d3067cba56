Partial Public Class preferences_default
    Inherits System.Web.UI.Page

End Class
