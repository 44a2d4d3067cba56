Namespace Passwordstate

    ''' <summary>
    ''' The signed-in user's settings: read into the session, and saved from the Preferences page.
    ''' </summary>
    Public Class User

        ' Session key, users column and the value a new account has. The values are the page's
        ' control values, kept as strings.
        Private Shared ReadOnly SettingColumns As String(,) = {
            {"PasswordVisibility", "password_visibility", "False"},
            {"AutoGeneratePasswords", "auto_generate_passwords", "True"},
            {"UserCultureInfo", "user_culture_info", ""},
            {"ShowActionsToolbar", "show_actions_toolbar", "1"},
            {"DefaultPasswordListTemplate", "default_password_list_template", "0"},
            {"EnableSearchStickiness", "enable_search_stickiness", "True"},
            {"AuthenticationOption", "authentication_option", "-1"},
            {"MobileHomePage", "mobile_home_page", "P"},
            {"MobileMaxRecords", "mobile_max_records", "50"},
            {"SecurIDUserID", "securid_user_id", ""},
            {"TempPinCodeEmailAddress", "temp_pin_code_email_address", ""},
            {"SortPasswordListGrids", "sort_password_list_grids", ""},
            {"SortHomeFolderGrids", "sort_home_folder_grids", ""},
            {"DefaultPasswordListTemplatePermissions", "default_password_list_template_permissions", "0"},
            {"AuthAnvilUsername", "authanvil_username", ""},
            {"UserBaseColor", "base_color", ""},
            {"UserBackgroundColor", "background_color", ""},
            {"DuoUserName", "duo_username", ""},
            {"User_BEAutoLogoutAfterClose", "be_auto_logout_after_close", "False"},
            {"User_BEAutoLogoutIdle", "be_auto_logout_idle", "0"},
            {"SafeNetUserName", "safenet_username", ""},
            {"CollapseTree", "collapse_tree", "False"},
            {"HideNodes", "hide_nodes", "False"},
            {"RADIUSUserName", "radius_username", ""},
            {"NavTreeNodeLimit", "nav_tree_node_limit", "1000"},
            {"HostsNavTreeNodeLimit", "hosts_nav_tree_node_limit", "1000"},
            {"PasswordsLoadOnDemand", "passwords_load_on_demand", "False"},
            {"HostsLoadOnDemand", "hosts_load_on_demand", "False"},
            {"DefaultRSL", "default_rsl", "False"},
            {"RDPKeyboard", "rdp_keyboard", "0"},
            {"OTPType", "otp_type", "0"},
            {"TOTPTimeStep", "totp_time_step", "30"},
            {"TOTPClockDrift", "totp_clock_drift", "0"},
            {"HOTPUserCounter", "hotp_user_counter", "0"},
            {"HOTPOTPDigits", "hotp_otp_digits", "6"},
            {"YubiType", "yubi_type", "0"},
            {"YubiTOTPTimeStep", "yubi_totp_time_step", "30"},
            {"YubiTOTPClockDrift", "yubi_totp_clock_drift", "0"},
            {"YubiHOTPUserCounter", "yubi_hotp_user_counter", "0"},
            {"YubiHOTPOTPDigits", "yubi_hotp_otp_digits", "6"},
            {"HP_PasswordListID", "hp_password_list_id", ""},
            {"UserAccountSiteID", "site_id", "0"}}

        ' The fields of UserAccountPolicyValues that lock a setting to their value, and the
        ' setting's session key. Fields 24 and 25 are flags whose values (26, 27) the page applies.
        Private Shared ReadOnly PolicyFields As Object(,) = {
            {0, "PasswordVisibility"}, {1, "AutoGeneratePasswords"}, {2, "EnableSearchStickiness"},
            {3, "ShowActionsToolbar"}, {4, "UserCultureInfo"}, {5, "AuthenticationOption"},
            {6, "UserBaseColor"}, {7, "UserBackgroundColor"}, {14, "SortPasswordListGrids"},
            {21, "SortHomeFolderGrids"}, {22, "MobileHomePage"}, {23, "MobileMaxRecords"},
            {29, "CollapseTree"}, {30, "HideNodes"}, {31, "NavTreeNodeLimit"},
            {32, "PasswordsLoadOnDemand"}, {33, "HostsNavTreeNodeLimit"}, {34, "HostsLoadOnDemand"}}

        ''' <summary>The settings of a forms-based sign-in into the session.</summary>
        Public Shared Sub QueryUserSettings()
            ' Session("UserID") is passed as it stands. When it is empty, the users lookup runs
            ' with an empty string, and if no row matches, the session gets new-account values.
            LoadUserSettings(System.Web.HttpContext.Current.Session("UserID"))
        End Sub

        ''' <summary>
        ''' The user's settings into the session (shared by both kinds of sign-in): every
        ''' preference, the OTP and YubiKey settings, UserAccountSiteID, HP_PasswordListID, and
        ''' UserAccountPolicyValues: the 35 fields of the account policy that applies, joined by
        ''' "¿" (all empty when none). A setting the policy locks takes the policy's value. An
        ''' account that does not exist gets the values of a new account.
        ''' </summary>
        Friend Shared Sub LoadUserSettings(ByVal UserID As String)
            ' The session is taken once; every setting, every policy override and the joined
            ' policy string are written to this same session.
            Dim _Session As System.Web.SessionState.HttpSessionState = System.Web.HttpContext.Current.Session
            ' Every column named in SettingColumns must exist in users, because the row is read by
            ' column name and a missing column throws. The parameter follows the SQL as a name and
            ' value pair.
            Dim _dt As System.Data.DataTable = Database.Query("SELECT * FROM users WHERE user_id = @UserID", "UserID", If(UserID, ""))
            Dim _dr As System.Data.DataRow = Nothing
            ' Holds fields 0 to 34 of the account policy, matching the 35 places of the joined
            ' string.
            Dim _Fields(34) As String

            ' Only the first matching row is used; with none, _dr stays Nothing and the defaults
            ' apply below.
            If _dt.Rows.Count > 0 Then _dr = _dt.Rows(0)

            ' The defaults in column 2 apply only when there is no row. A row's null column gives
            ' "" rather than the default, because DBNull converts to an empty string. Example:
            ' with no row, MobileMaxRecords is "50"; with a row whose mobile_max_records is null,
            ' it is "".
            For i As Integer = 0 To SettingColumns.GetUpperBound(0)
                If _dr Is Nothing Then
                    _Session(SettingColumns(i, 0)) = SettingColumns(i, 2)
                Else
                    _Session(SettingColumns(i, 0)) = _dr.Item(SettingColumns(i, 1)).ToString()
                End If
            Next

            ' Every field starts empty, so the join below always gives 35 places even when there
            ' is no policy.
            For i As Integer = 0 To 34
                _Fields(i) = ""
            Next
            ' AndAlso skips the policy lookup when there is no user row or when the account has no
            ' policy.
            If _dr IsNot Nothing AndAlso Not IsDBNull(_dr.Item("account_policy_id")) Then
                For Each _Row As System.Data.DataRow In Database.Query("SELECT field_no, value FROM account_policy_values WHERE account_policy_id = @PolicyID", "PolicyID", _dr.Item("account_policy_id")).Rows
                    ' field_no must lie in 0 to 34, or the index throws. If a number repeats, the
                    ' last row read wins. A null value becomes empty, which leaves that setting
                    ' unlocked.
                    _Fields(CInt(_Row.Item("field_no"))) = _Row.Item("value").ToString()
                Next
            End If

            ' Runs after the user's own values are loaded, so a locked setting replaces them, and
            ' an empty field keeps the user's value. Example: field 22 holding "M" sets
            ' MobileHomePage to "M" whatever the users row holds. Fields 24 to 28 are not mapped
            ' here.
            For i As Integer = 0 To PolicyFields.GetUpperBound(0)
                If _Fields(PolicyFields(i, 0)) <> "" Then
                    _Session(PolicyFields(i, 1)) = _Fields(PolicyFields(i, 0))
                End If
            Next

            ' With no policy this is 34 "¿" characters and nothing else. Splitting on "¿" gives
            ' field i at index i, as long as no value contains a "¿".
            _Session("UserAccountPolicyValues") = String.Join("¿", _Fields)
        End Sub

        ''' <summary>
        ''' Saves the 33 preferences of the Preferences page for the signed-in user, in the order
        ''' SavePreferences passes them, and reads the user's settings into the session again.
        ''' </summary>
        Public Shared Sub UpdateUserPreferences(ByVal HomePasswordListID As String, ByVal PasswordVisibility As String, ByVal AutoGeneratePasswords As String, ByVal UserCultureInfo As String,
                                                ByVal ShowActionsToolbar As String, ByVal DefaultPasswordListTemplate As String, ByVal EnableSearchStickiness As String, ByVal AuthenticationOption As String,
                                                ByVal SeparatePassword As String, ByVal MobileHomePage As String, ByVal MobileMaxRecords As String, ByVal MobileAccessPin As String, ByVal SecurIDUserID As String,
                                                ByVal TempPinCodeEmailAddress As String, ByVal SortPasswordListGrids As String, ByVal SortHomeFolderGrids As String, ByVal DefaultPasswordListTemplatePermissions As String, ByVal AuthAnvilUsername As String, ByVal BaseColor As String, ByVal BackgroundColor As String, ByVal DuoUsername As String, ByVal BEAutoLogoutAfterClose As String,
                                                ByVal BEAutoLogoutIdle As String, ByVal SafeNetUserName As String, ByVal CollapseTree As String, ByVal HideNodes As String, ByVal RADIUSUserName As String,
                                                ByVal NavTreeNodeLimit As String, ByVal HostsNavTreeNodeLimit As String, ByVal PasswordsLoadOnDemand As String, ByVal HostsLoadOnDemand As String, ByVal DefaultRSL As String, ByVal RDPKeyboard As String)
            ' Read once and used both for the update's WHERE clause and for reloading the session.
            Dim _UserID As String = System.Web.HttpContext.Current.Session("UserID")

            ' Sets 33 columns of the signed-in user's row, and any Nothing argument is stored as
            ' an empty string. separate_password and mobile_access_pin are written here, but
            ' LoadUserSettings does not read them back into the session.
            Database.Execute("UPDATE users SET hp_password_list_id = @HomePasswordListID, password_visibility = @PasswordVisibility, auto_generate_passwords = @AutoGeneratePasswords, " &
                             "user_culture_info = @UserCultureInfo, show_actions_toolbar = @ShowActionsToolbar, default_password_list_template = @DefaultPasswordListTemplate, " &
                             "enable_search_stickiness = @EnableSearchStickiness, authentication_option = @AuthenticationOption, separate_password = @SeparatePassword, " &
                             "mobile_home_page = @MobileHomePage, mobile_max_records = @MobileMaxRecords, mobile_access_pin = @MobileAccessPin, securid_user_id = @SecurIDUserID, " &
                             "temp_pin_code_email_address = @TempPinCodeEmailAddress, sort_password_list_grids = @SortPasswordListGrids, sort_home_folder_grids = @SortHomeFolderGrids, " &
                             "default_password_list_template_permissions = @DefaultPasswordListTemplatePermissions, authanvil_username = @AuthAnvilUsername, base_color = @BaseColor, " &
                             "background_color = @BackgroundColor, duo_username = @DuoUsername, be_auto_logout_after_close = @BEAutoLogoutAfterClose, be_auto_logout_idle = @BEAutoLogoutIdle, " &
                             "safenet_username = @SafeNetUserName, collapse_tree = @CollapseTree, hide_nodes = @HideNodes, radius_username = @RADIUSUserName, " &
                             "nav_tree_node_limit = @NavTreeNodeLimit, hosts_nav_tree_node_limit = @HostsNavTreeNodeLimit, passwords_load_on_demand = @PasswordsLoadOnDemand, " &
                             "hosts_load_on_demand = @HostsLoadOnDemand, default_rsl = @DefaultRSL, rdp_keyboard = @RDPKeyboard WHERE user_id = @UserID",
                             "HomePasswordListID", If(HomePasswordListID, ""), "PasswordVisibility", If(PasswordVisibility, ""), "AutoGeneratePasswords", If(AutoGeneratePasswords, ""),
                             "UserCultureInfo", If(UserCultureInfo, ""), "ShowActionsToolbar", If(ShowActionsToolbar, ""), "DefaultPasswordListTemplate", If(DefaultPasswordListTemplate, ""),
                             "EnableSearchStickiness", If(EnableSearchStickiness, ""), "AuthenticationOption", If(AuthenticationOption, ""), "SeparatePassword", If(SeparatePassword, ""),
                             "MobileHomePage", If(MobileHomePage, ""), "MobileMaxRecords", If(MobileMaxRecords, ""), "MobileAccessPin", If(MobileAccessPin, ""), "SecurIDUserID", If(SecurIDUserID, ""),
                             "TempPinCodeEmailAddress", If(TempPinCodeEmailAddress, ""), "SortPasswordListGrids", If(SortPasswordListGrids, ""), "SortHomeFolderGrids", If(SortHomeFolderGrids, ""),
                             "DefaultPasswordListTemplatePermissions", If(DefaultPasswordListTemplatePermissions, ""), "AuthAnvilUsername", If(AuthAnvilUsername, ""), "BaseColor", If(BaseColor, ""),
                             "BackgroundColor", If(BackgroundColor, ""), "DuoUsername", If(DuoUsername, ""), "BEAutoLogoutAfterClose", If(BEAutoLogoutAfterClose, ""), "BEAutoLogoutIdle", If(BEAutoLogoutIdle, ""),
                             "SafeNetUserName", If(SafeNetUserName, ""), "CollapseTree", If(CollapseTree, ""), "HideNodes", If(HideNodes, ""), "RADIUSUserName", If(RADIUSUserName, ""),
                             "NavTreeNodeLimit", If(NavTreeNodeLimit, ""), "HostsNavTreeNodeLimit", If(HostsNavTreeNodeLimit, ""), "PasswordsLoadOnDemand", If(PasswordsLoadOnDemand, ""),
                             "HostsLoadOnDemand", If(HostsLoadOnDemand, ""), "DefaultRSL", If(DefaultRSL, ""), "RDPKeyboard", If(RDPKeyboard, ""), "UserID", _UserID)

            ' The page head's styling is built from the session before the page reads the
            ' settings again, so the session must hold what was just saved.
            LoadUserSettings(_UserID)
        End Sub

        ''' <summary>
        ''' Writes the authenticator OTP settings and secret key for the given user, with Nothing
        ''' becoming an empty string. The values are stored as the page supplies them. The session's
        ''' OTPType, TOTPTimeStep and related keys keep their old values until LoadUserSettings runs
        ''' again, and otp_secret_key is never read into the session.
        ''' </summary>
        Public Shared Sub UpdateUsersOTPSettings(ByVal UserID As String, ByVal OTPType As String, ByVal TimeStep As String, ByVal Counter As String, ByVal ClockDrift As String, ByVal Digits As String, ByVal SecretKey As String)
            Database.Execute("UPDATE users SET otp_type = @Type, totp_time_step = @TimeStep, hotp_user_counter = @Counter, totp_clock_drift = @ClockDrift, hotp_otp_digits = @Digits, otp_secret_key = @SecretKey WHERE user_id = @UserID",
                             "Type", If(OTPType, ""), "TimeStep", If(TimeStep, ""), "Counter", If(Counter, ""), "ClockDrift", If(ClockDrift, ""), "Digits", If(Digits, ""), "SecretKey", If(SecretKey, ""), "UserID", UserID)
        End Sub

        ''' <summary>
        ''' Works like UpdateUsersOTPSettings but writes the yubi_ columns and yubi_secret_key. The
        ''' session's Yubi keys are not refreshed here either.
        ''' </summary>
        Public Shared Sub UpdateUsersYubiKeyOTPSettings(ByVal UserID As String, ByVal YubiType As String, ByVal TimeStep As String, ByVal Counter As String, ByVal ClockDrift As String, ByVal Digits As String, ByVal SecretKey As String)
            Database.Execute("UPDATE users SET yubi_type = @Type, yubi_totp_time_step = @TimeStep, yubi_hotp_user_counter = @Counter, yubi_totp_clock_drift = @ClockDrift, yubi_hotp_otp_digits = @Digits, yubi_secret_key = @SecretKey WHERE user_id = @UserID",
                             "Type", If(YubiType, ""), "TimeStep", If(TimeStep, ""), "Counter", If(Counter, ""), "ClockDrift", If(ClockDrift, ""), "Digits", If(Digits, ""), "SecretKey", If(SecretKey, ""), "UserID", UserID)
        End Sub

        ''' <summary>Saves the Google Authenticator key bytes; Nothing (or DBNull) clears it.</summary>
        Public Shared Sub UpdateGoogleSecretKey(ByVal UserID As String, ByVal Key As Object)
            Dim _Key As Byte() = Nothing
            ' Nothing and DBNull both become Nothing, so Execute receives only one form of empty
            ' key. Any other value must be a Byte array, or CType throws InvalidCastException.
            If Key IsNot Nothing AndAlso Not IsDBNull(Key) Then _Key = CType(Key, Byte())

            ' The key is stored as raw bytes; no Base32 conversion happens here.
            Database.Execute("UPDATE users SET google_tf_secret_key = @Key WHERE user_id = @UserID", "Key", _Key, "UserID", UserID)
        End Sub

        ''' <summary>The user's forms passwords so far (the current one included), joined by "¿".</summary>
        Public Shared Function QueryFormsPasswordHistory(ByVal UserID As String) As String
            ' Concatenating with "" turns Nothing or DBNull into an empty string, so a missing
            ' user and a null history both come back as "".
            Return "" & Database.Scalar("SELECT forms_password_history FROM users WHERE user_id = @UserID", "UserID", UserID)
        End Function

        ''' <summary>
        ''' Sets the signed-in user's forms password, adds it to the history the caller read with
        ''' QueryFormsPasswordHistory, and keeps its strength score.
        ''' </summary>
        Public Shared Sub ResetUserPassword(ByVal Password As String, ByVal History As String, ByVal StrengthScore As Integer)
            ' With no earlier history the password stands alone, which avoids a leading separator.
            ' Example: History "a¿b" and Password "c" store "a¿b¿c".
            Dim _History As String = Password
            If History <> "" Then _History = History & "¿" & Password

            ' The user comes from the session, not from an argument. Password is stored as the
            ' caller passes it. History must be the value QueryFormsPasswordHistory returned,
            ' because the column is replaced, not appended to.
            Database.Execute("UPDATE users SET forms_password = @Password, forms_password_history = @History, forms_password_strength = @StrengthScore WHERE user_id = @UserID",
                             "Password", Password, "History", _History, "StrengthScore", StrengthScore, "UserID", System.Web.HttpContext.Current.Session("UserID"))
        End Sub

    End Class

End Namespace
