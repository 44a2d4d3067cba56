' Stand-in for the commercial control suite's RadAjaxManager and RadAjaxPanel, written from the
' page's calls. Partial-page updates are stood in by full postbacks: the AJAX settings are kept as
' given, the panel is a plain div, and the manager's alerts run once the form has loaded.
Namespace Telerik.Web.UI

    ''' <summary>A control that one AJAX setting refreshes.</summary>
    Public Class AjaxUpdatedControl

        Public Property ControlID As String = ""
        Public Property UpdatePanelHeight As Unit = Unit.Empty
        Public Property UpdatePanelRenderMode As UpdatePanelRenderMode = UpdatePanelRenderMode.Block

    End Class

    Public Class AjaxUpdatedControlsCollection
        Inherits System.Collections.ObjectModel.Collection(Of AjaxUpdatedControl)
    End Class

    ''' <summary>A control that starts an update (AjaxControlID) and the controls it refreshes.</summary>
    Public Class AjaxSetting

        Public Property AjaxControlID As String = ""

        Public ReadOnly Property UpdatedControls As New AjaxUpdatedControlsCollection()

    End Class

    Public Class AjaxSettingsCollection
        Inherits System.Collections.ObjectModel.Collection(Of AjaxSetting)
    End Class

    ''' <summary>
    ''' Renders no markup of its own. Each Alert call adds alert(message) as a startup script of
    ''' its own, so the alerts run once the form has loaded, in call order, also among the page's
    ''' other startup scripts (SavePreferences' PreferencesSaved comes after the alerts before it).
    ''' </summary>
    Public Class RadAjaxManager
        Inherits RadWebControl

        Private _alertCount As Integer

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()

        Public Sub Alert(message As String)
            _alertCount += 1
            Page.ClientScript.RegisterStartupScript(GetType(RadAjaxManager), ClientID & "_Alert" & _alertCount, "alert(" & ScriptString(message) & ");", True)
        End Sub

        ''' <summary>
        ''' The message as a JavaScript string literal. The page writes "\n" into some messages
        ''' for a line break, so that one escape is passed through as it is.
        ''' </summary>
        Private Shared Function ScriptString(message As String) As String
            Return HttpUtility.JavaScriptStringEncode(If(message, ""), True).Replace("\\n", "\n")
        End Function

        Protected Overrides Sub Render(writer As HtmlTextWriter)
        End Sub

    End Class

    ''' <summary>A div around its children (Width, Height, CssClass apply).</summary>
    Public Class RadAjaxPanel
        Inherits RadWebControl

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

    End Class

End Namespace
