Namespace Passwordstate

    ''' <summary>
    ''' Functions the pages call without a class name, through the namespace import.
    ''' </summary>
    Public Module PageFunctions

        ''' <summary>
        ''' Checks that the session is signed in to an account that exists. When it is not, the
        ''' session records where the check failed and the response is redirected; as with the
        ''' page's own redirects, the request keeps running.
        ''' </summary>
        Public Sub QuerySessionStatus(ByVal PageURL As String)
            Dim _Session As System.Web.SessionState.HttpSessionState = System.Web.HttpContext.Current.Session
            Dim _UserID As String = ""

            If _Session("UserID") IsNot Nothing Then _UserID = _Session("UserID").ToString()

            If _UserID = "" OrElse Database.Scalar("SELECT count(*) FROM users WHERE user_id = @UserID", "UserID", _UserID) = 0 Then
                _Session("FunctionCall") = "Page = " & PageURL & ", Method = " & System.Reflection.MethodInfo.GetCurrentMethod.Name
                System.Web.HttpContext.Current.Response.Redirect("/error/recordnotfound.aspx", False)
            End If
        End Sub

        ''' <summary>
        ''' The style block for the page head: the user's own base and background colours
        ''' (Session UserBaseColor, UserBackgroundColor) where set, else the system-wide ones, on
        ''' the classes the page's markup uses.
        ''' </summary>
        Public Function ReturnCSSStyling() As String
            Dim _Session As System.Web.SessionState.HttpSessionState = System.Web.HttpContext.Current.Session
            Dim _BaseColor As String = "" & _Session("UserBaseColor")
            Dim _BackgroundColor As String = "" & _Session("UserBackgroundColor")

            If _BaseColor = "" Or _BackgroundColor = "" Then
                Dim _dt As System.Data.DataTable = Database.Query("SELECT base_color, background_color FROM system_settings")
                If _BaseColor = "" Then _BaseColor = _dt.Rows(0).Item("base_color").ToString()
                If _BackgroundColor = "" Then _BackgroundColor = _dt.Rows(0).Item("background_color").ToString()
            End If

            Return "<style type=""text/css"">" & System.Environment.NewLine &
                "    body, .outerPageContainer { background-color: " & _BackgroundColor & "; }" & System.Environment.NewLine &
                "    .BaseColor, .line { background-color: " & _BaseColor & "; }" & System.Environment.NewLine &
                "    .line { height: 2px; }" & System.Environment.NewLine &
                "    .title { color: " & _BaseColor & "; }" & System.Environment.NewLine &
                "    .stLink2 { background-color: " & _BaseColor & "; border-color: " & _BaseColor & "; color: #FFFFFF; }" & System.Environment.NewLine &
                "    .multiPage { border-top: 2px solid " & _BaseColor & "; }" & System.Environment.NewLine &
                "</style>" & System.Environment.NewLine
        End Function

    End Module

End Namespace
