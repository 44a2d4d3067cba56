' Stand-in for the commercial control suite's RadButton, written from the page's calls: a plain
' submit button that validates the page like an ASP.NET Button and raises Click on its postback.
Namespace Telerik.Web.UI

    ''' <summary>
    ''' Renders &lt;input type="submit" name="UniqueID" id="ClientID" value="Text"&gt;. Unless
    ''' CausesValidation is False, the click runs the page's client validators first (when the
    ''' page has any) and the server validates the page before Click.
    ''' </summary>
    Public Class RadButton
        Inherits RadWebControl
        Implements IPostBackEventHandler

        Public Event Click As EventHandler

        Public Property Text As String
            Get
                Dim value As Object = ViewState("Text")
                If value Is Nothing Then Return ""
                Return CStr(value)
            End Get
            Set(value As String)
                ViewState("Text") = value
            End Set
        End Property

        Public Property CausesValidation As Boolean = True

        ''' <summary>Written as the disabled attribute, so a disabled control posts nothing.</summary>
        Public Overrides ReadOnly Property SupportsDisabledAttribute As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Input
            End Get
        End Property

        ''' <summary>
        ''' The click's script when the page has validators: it runs them first, and the button
        ''' submits the form itself. Asked for while rendering, as ASP.NET's own buttons do, so the
        ''' hidden fields it registers are written once.
        ''' </summary>
        Private Function ClickReference() As String
            If Page Is Nothing OrElse Not CausesValidation OrElse Page.GetValidators(String.Empty).Count = 0 Then Return Nothing
            Dim options As New PostBackOptions(Me, String.Empty)
            options.ClientSubmit = False
            options.PerformValidation = True
            Return Page.ClientScript.GetPostBackEventReference(options, False)
        End Function

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "submit")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, Text)
            If IsEnabled Then
                Dim reference As String = ClickReference()
                If Not String.IsNullOrEmpty(reference) Then writer.AddAttribute(HtmlTextWriterAttribute.Onclick, reference)
            End If
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            If Page IsNot Nothing Then
                Page.VerifyRenderingInServerForm(Me)
                If IsEnabled Then Page.ClientScript.RegisterForEventValidation(UniqueID)
            End If
            AddAttributesToRender(writer)
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
        End Sub

        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Page.ClientScript.ValidateEvent(UniqueID, eventArgument)
            If CausesValidation Then Page.Validate()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub

    End Class

End Namespace
