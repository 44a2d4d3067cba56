' Stand-in for the commercial control suite's RadAjaxManager and RadAjaxPanel, written from the
' page's calls. Partial-page updates are stood in by full postbacks: the AJAX settings are kept as
' given, the panel is a plain div, and the manager's alerts run once the response has loaded.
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
    ''' Renders no markup of its own. Each Alert call adds alert(message); the calls run in order
    ''' after the window has loaded, from one startup script at the end of the form.
    ''' </summary>
    Public Class RadAjaxManager
        Inherits RadWebControl

        Private ReadOnly _alerts As New List(Of String)()

        Public ReadOnly Property AjaxSettings As New AjaxSettingsCollection()

        Public Sub Alert(message As String)
            _alerts.Add(message)
        End Sub

        ''' <summary>
        ''' The message as a JavaScript string literal. The page writes "\n" into some messages
        ''' for a line break, so that one escape is passed through as it is.
        ''' </summary>
        Private Shared Function ScriptString(message As String) As String
            Return HttpUtility.JavaScriptStringEncode(If(message, ""), True).Replace("\\n", "\n")
        End Function

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If _alerts.Count = 0 OrElse Page Is Nothing Then Return
            Dim script As New System.Text.StringBuilder()
            script.Append(vbLf).Append("window.addEventListener('load', function () {").Append(vbLf)
            For Each message As String In _alerts
                script.Append("    alert(").Append(ScriptString(message)).Append(");").Append(vbLf)
            Next
            script.Append("});").Append(vbLf)
            Page.ClientScript.RegisterStartupScript(GetType(RadAjaxManager), ClientID & "_Alert", script.ToString(), True)
        End Sub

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
