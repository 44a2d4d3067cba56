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

        Private _clickReference As String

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

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Input
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            _clickReference = Nothing
            If Page IsNot Nothing AndAlso CausesValidation AndAlso Page.GetValidators(String.Empty).Count > 0 Then
                ' The button submits the form itself; the reference only runs the validators first.
                Dim options As New PostBackOptions(Me, String.Empty)
                options.ClientSubmit = False
                options.PerformValidation = True
                _clickReference = Page.ClientScript.GetPostBackEventReference(options, False)
            End If
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "submit")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, Text)
            If Not String.IsNullOrEmpty(_clickReference) AndAlso IsEnabled Then
                writer.AddAttribute(HtmlTextWriterAttribute.Onclick, _clickReference)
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
