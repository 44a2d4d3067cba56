Namespace ASP
    ''' <summary>
    ''' The application class (/global.asax). Session_Start signs the user in from the name that
    ''' the web server's sign-in hands on in REMOTE_USER, then fills the session from the database.
    ''' </summary>
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Public Class global_asax
        Inherits System.Web.HttpApplication

        Protected Sub Session_Start(ByVal sender As Object, ByVal e As System.EventArgs)
            Session("UserID") = Request.ServerVariables("REMOTE_USER")
            Passwordstate.Authenticate.QuerySystemSettings()

            ' The user's settings are loaded through the same calls the page makes, so the first
            ' request already has them.
            If Session("FormsBasedAuthentication") = True Then
                Passwordstate.User.QueryUserSettings()
            Else
                Passwordstate.Authenticate.QueryADAuthenticationDetails(Session("UserID"), False, False)
            End If
            Passwordstate.Authenticate.QueryUsersPasswordsKeys(Session("UserID"))
        End Sub

    End Class
End Namespace
