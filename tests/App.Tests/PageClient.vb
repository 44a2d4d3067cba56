''' <summary>
''' Drives the page the way a browser does: GET it signed in, then post the form back with its
''' fields, __VIEWSTATE and __EVENTVALIDATION, as a browser sends them.
''' </summary>
Public Class PageClient

    Public Shared ReadOnly SiteUrl As String = If(System.Environment.GetEnvironmentVariable("SITE_URL"), "http://127.0.0.1:8080")
    Public Const PagePath As String = "/preferences/Default.aspx"

    Private ReadOnly _Cookies As New System.Net.CookieContainer()
    Private ReadOnly _Login As String
    Private _Path As String = PagePath

    Public Property Status As System.Net.HttpStatusCode
    Public Property Html As String = ""
    Public Property Location As String

    ''' <summary>The form's fields as the browser would post them (enabled ones only).</summary>
    Public ReadOnly Property Fields As New Dictionary(Of String, String)

    Private Sub New(ByVal Login As String)
        _Login = Login
    End Sub

    ''' <summary>Signs in as Login (password "preferences") and GETs the page.</summary>
    Public Shared Function Open(ByVal Login As String, Optional ByVal Query As String = "") As PageClient
        Dim client As New PageClient(Login)
        client.Send("GET", PagePath & Query, Nothing)
        Return client
    End Function

    ''' <summary>GETs the page again in the same session, as PreferencesSaved('False') does.</summary>
    Public Sub Reload()
        Send("GET", _Path, Nothing)
    End Sub

    ''' <summary>Posts the form back as __doPostBack(Target, Argument) does.</summary>
    Public Sub PostBack(ByVal Target As String, Optional ByVal Argument As String = "")
        Dim values As New Dictionary(Of String, String)(Fields)
        values("__EVENTTARGET") = Target
        values("__EVENTARGUMENT") = Argument
        Post(values)
    End Sub

    ''' <summary>Posts the form back with a submit button (or an image button's name.x/.y).</summary>
    Public Sub Click(ByVal ButtonName As String, Optional ByVal Image As Boolean = False)
        Dim values As New Dictionary(Of String, String)(Fields)
        values("__EVENTTARGET") = ""
        values("__EVENTARGUMENT") = ""
        If Image Then
            values(ButtonName & ".x") = "5"
            values(ButtonName & ".y") = "5"
        Else
            values(ButtonName) = FieldValue(ButtonName)
        End If
        Post(values)
    End Sub

    ''' <summary>The value attribute of the input with that name, whether or not it posts.</summary>
    Public Function FieldValue(ByVal Name As String) As String
        For Each tag As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(Html, "<input\b[^>]*>", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Attribute(tag.Value, "name") = Name Then Return Attribute(tag.Value, "value")
        Next
        Return Nothing
    End Function

    ''' <summary>The value of the checked radio button of that name, disabled or not.</summary>
    Public Function CheckedValue(ByVal Name As String) As String
        For Each tag As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(Html, "<input\b[^>]*>", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
            If Attribute(tag.Value, "name") = Name AndAlso HasFlag(tag.Value, "checked") Then Return Attribute(tag.Value, "value")
        Next
        Return Nothing
    End Function

    ''' <summary>Whether the element with that id is rendered disabled (a link: without its href).</summary>
    Public Function IsDisabled(ByVal Id As String) As Boolean
        Dim tag = System.Text.RegularExpressions.Regex.Match(Html, "<(input|select|a|textarea)\b[^>]*\bid=""" & System.Text.RegularExpressions.Regex.Escape(Id) & """[^>]*>", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        If Not tag.Success Then Throw New Xunit.Sdk.XunitException("No element with id " & Id)
        ' A disabled link is rendered without its href.
        If tag.Groups(1).Value.ToLowerInvariant() = "a" Then Return Attribute(tag.Value, "href") Is Nothing
        Return HasFlag(tag.Value, "disabled")
    End Function

    ''' <summary>
    ''' The text of the QR code shown in the element with that id (its svg), read back with a QR
    ''' decoder; Nothing when none is shown.
    ''' </summary>
    Public Function BarcodeText(ByVal Id As String) As String
        Dim opts = System.Text.RegularExpressions.RegexOptions.Singleline
        Dim at = Html.IndexOf("id=""" & Id & """")
        If at < 0 Then Return Nothing
        Dim rest = Html.Substring(at)
        ' Runs of dark modules: x, y and width, in modules.
        Dim runs As New List(Of Integer())
        Dim svg = System.Text.RegularExpressions.Regex.Match(rest, "^[^>]*>\s*<svg[^>]*>.*?\bd=""([^""]*)""", opts)
        If Not svg.Success Then Return Nothing
        For Each m As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(svg.Groups(1).Value, "M(\d+) (\d+)h(\d+)")
            runs.Add({CInt(m.Groups(1).Value), CInt(m.Groups(2).Value), CInt(m.Groups(3).Value)})
        Next
        ' The symbol without its quiet zone: from the first dark module to the last.
        Dim left = runs.Min(Function(r) r(0))
        Dim top = runs.Min(Function(r) r(1))
        Dim matrix As New ZXing.Common.BitMatrix(runs.Max(Function(r) r(0) + r(2)) - left)
        For Each r In runs
            matrix.setRegion(r(0) - left, r(1) - top, r(2), 1)
        Next
        Return New ZXing.QrCode.Internal.Decoder().decode(matrix, Nothing).Text
    End Function

    Private Sub Post(ByVal Values As Dictionary(Of String, String))
        Dim body As New System.Text.StringBuilder()
        For Each pair In Values
            If body.Length > 0 Then body.Append("&")
            body.Append(System.Uri.EscapeDataString(pair.Key)).Append("=").Append(System.Uri.EscapeDataString(If(pair.Value, "")))
        Next
        Send("POST", _Path, body.ToString())
    End Sub

    Public Sub Send(ByVal Method As String, ByVal Path As String, ByVal Body As String)
        Dim request = CType(System.Net.WebRequest.Create(SiteUrl & Path), System.Net.HttpWebRequest)
        request.Method = Method
        request.AllowAutoRedirect = False
        request.CookieContainer = _Cookies
        request.Headers("Authorization") = "Basic " & System.Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(_Login & ":preferences"))
        If Body IsNot Nothing Then
            Dim bytes = System.Text.Encoding.UTF8.GetBytes(Body)
            request.ContentType = "application/x-www-form-urlencoded"
            request.ContentLength = bytes.Length
            Using stream = request.GetRequestStream()
                stream.Write(bytes, 0, bytes.Length)
            End Using
        End If
        Dim response As System.Net.HttpWebResponse
        Try
            response = CType(request.GetResponse(), System.Net.HttpWebResponse)
        Catch ex As System.Net.WebException When ex.Response IsNot Nothing
            response = CType(ex.Response, System.Net.HttpWebResponse)
        End Try
        Using response
            Status = response.StatusCode
            Location = response.Headers("Location")
            Using reader As New System.IO.StreamReader(response.GetResponseStream(), System.Text.Encoding.UTF8)
                Html = reader.ReadToEnd()
            End Using
        End Using
        _Path = Path
        ReadFields()
    End Sub

    ''' <summary>Collects the form's successful controls: what a browser would post.</summary>
    Private Sub ReadFields()
        Fields.Clear()
        Dim opts = System.Text.RegularExpressions.RegexOptions.IgnoreCase Or System.Text.RegularExpressions.RegexOptions.Singleline
        For Each tag As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(Html, "<input\b[^>]*>", opts)
            Dim name = Attribute(tag.Value, "name")
            Dim type = If(Attribute(tag.Value, "type"), "text").ToLowerInvariant()
            If name Is Nothing OrElse HasFlag(tag.Value, "disabled") Then Continue For
            Select Case type
                Case "submit", "image", "button", "reset", "file"
                Case "checkbox", "radio"
                    If HasFlag(tag.Value, "checked") Then Fields(name) = If(Attribute(tag.Value, "value"), "on")
                Case Else
                    Fields(name) = If(Attribute(tag.Value, "value"), "")
            End Select
        Next
        For Each sel As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(Html, "<select\b([^>]*)>(.*?)</select>", opts)
            Dim name = Attribute(sel.Groups(1).Value, "name")
            If name Is Nothing OrElse HasFlag(sel.Groups(1).Value, "disabled") Then Continue For
            Dim first As String = Nothing
            Dim chosen As String = Nothing
            For Each opt As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(sel.Groups(2).Value, "<option\b([^>]*)>(.*?)</option>", opts)
                If HasFlag(opt.Groups(1).Value, "disabled") Then Continue For
                Dim value = If(Attribute(opt.Groups(1).Value, "value"), System.Net.WebUtility.HtmlDecode(opt.Groups(2).Value))
                If first Is Nothing Then first = value
                If HasFlag(opt.Groups(1).Value, "selected") Then chosen = value
            Next
            chosen = If(chosen, first)
            If chosen IsNot Nothing Then Fields(name) = chosen
        Next
        For Each area As System.Text.RegularExpressions.Match In System.Text.RegularExpressions.Regex.Matches(Html, "<textarea\b([^>]*)>(.*?)</textarea>", opts)
            Dim name = Attribute(area.Groups(1).Value, "name")
            If name IsNot Nothing AndAlso Not HasFlag(area.Groups(1).Value, "disabled") Then
                Fields(name) = System.Net.WebUtility.HtmlDecode(area.Groups(2).Value.TrimStart(ChrW(13)).TrimStart(ChrW(10)))
            End If
        Next
    End Sub

    Private Shared Function HasFlag(ByVal Tag As String, ByVal Name As String) As Boolean
        Return System.Text.RegularExpressions.Regex.IsMatch(Tag, "\s" & Name & "(\s|=|/|>)", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
    End Function

    Public Shared Function Attribute(ByVal Tag As String, ByVal Name As String) As String
        Dim m = System.Text.RegularExpressions.Regex.Match(Tag, "\s" & Name & "\s*=\s*(""([^""]*)""|'([^']*)')", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
        If Not m.Success Then Return Nothing
        Return System.Net.WebUtility.HtmlDecode(If(m.Groups(2).Success, m.Groups(2).Value, m.Groups(3).Value))
    End Function

End Class
