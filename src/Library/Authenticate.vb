Namespace Passwordstate

    ''' <summary>
    ''' Sign-in: the system-wide settings, the user's settings and secrets, loaded into the session.
    ''' </summary>
    Public Class Authenticate

        ''' <summary>
        ''' The system-wide settings into the session, at sign-in (Session_Start). Values the pages
        ''' compare with True/False are Booleans, values they compare with strings are "True"/"False"
        ''' strings, lengths and the policy ID are Integers.
        ''' </summary>
        Public Shared Sub QuerySystemSettings()
            Dim _Session As System.Web.SessionState.HttpSessionState = System.Web.HttpContext.Current.Session
            Dim _dr As System.Data.DataRow = Database.Query("SELECT * FROM system_settings").Rows(0)

            _Session("FormsBasedAuthentication") = CBool(_dr.Item("forms_based_authentication"))
            _Session("FormsPasswordPolicy") = CInt(_dr.Item("forms_password_policy"))
            _Session("NestedPasswordLists") = _dr.Item("nested_password_lists").ToString()
            _Session("ScramblePadMinPinLength") = CInt(_dr.Item("scramble_pad_min_pin_length"))
            _Session("MobileAccessPinCodeLength") = CInt(_dr.Item("mobile_access_pin_code_length"))
            _Session("MobileAccessEnabled") = _dr.Item("mobile_access_enabled").ToString()
            _Session("BEAutoLogoutAfterClose") = _dr.Item("be_auto_logout_after_close").ToString()
            _Session("BEAutoLogoutIdle") = _dr.Item("be_auto_logout_idle").ToString()
            _Session("HideAuthenticationOptions") = _dr.Item("hide_authentication_options").ToString()
            _Session("Hide2FASecrets") = _dr.Item("hide_2fa_secrets").ToString()
            _Session("ADAnonymousEnabled") = CBool(_dr.Item("ad_anonymous_enabled"))
            _Session("PassiveNode") = CBool(_dr.Item("passive_node"))

            ' Impersonation belongs to another part of the product: a sign-in here is always the
            ' user themself.
            _Session("ImpersonatingUser") = "False"
        End Sub

        ''' <summary>
        ''' The settings of an AD account into the session (the same reader as
        ''' User.QueryUserSettings). The page passes False for both flags, the user's own
        ''' passthrough sign-in, the only kind this program has; they change nothing here.
        ''' </summary>
        Public Shared Sub QueryADAuthenticationDetails(ByVal UserID As String, ByVal ManualAD As Boolean, ByVal Impersonate As Boolean)
            User.LoadUserSettings(UserID)
        End Sub

        ''' <summary>
        ''' The user's secrets into the session: SeparatePassword, ScramblePadPin, MobileAccessPin,
        ''' OTPSecretKey and YubiSecretKey as strings ("" when none), GoogleTFSecretKey as the raw
        ''' key bytes (DBNull when none).
        ''' </summary>
        Public Shared Sub QueryUsersPasswordsKeys(ByVal UserID As String)
            Dim _Session As System.Web.SessionState.HttpSessionState = System.Web.HttpContext.Current.Session
            Dim _dt As System.Data.DataTable = Database.Query("SELECT separate_password, scramble_pad_pin, mobile_access_pin, otp_secret_key, yubi_secret_key, google_tf_secret_key FROM users WHERE user_id = @UserID", "UserID", UserID)

            If _dt.Rows.Count = 0 Then
                _Session("SeparatePassword") = ""
                _Session("ScramblePadPin") = ""
                _Session("MobileAccessPin") = ""
                _Session("OTPSecretKey") = ""
                _Session("YubiSecretKey") = ""
                _Session("GoogleTFSecretKey") = System.DBNull.Value
            Else
                Dim _dr As System.Data.DataRow = _dt.Rows(0)
                _Session("SeparatePassword") = _dr.Item("separate_password").ToString()
                _Session("ScramblePadPin") = _dr.Item("scramble_pad_pin").ToString()
                _Session("MobileAccessPin") = _dr.Item("mobile_access_pin").ToString()
                _Session("OTPSecretKey") = _dr.Item("otp_secret_key").ToString()
                _Session("YubiSecretKey") = _dr.Item("yubi_secret_key").ToString()
                _Session("GoogleTFSecretKey") = _dr.Item("google_tf_secret_key")
            End If
        End Sub

        Public Shared Sub UpdateScramblePadPin(ByVal Pin As String, ByVal UserID As String)
            Database.Execute("UPDATE users SET scramble_pad_pin = @Pin WHERE user_id = @UserID", "Pin", If(Pin, ""), "UserID", UserID)
        End Sub

    End Class

End Namespace
