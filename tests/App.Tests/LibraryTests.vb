''' <summary>
''' The page's own library (src/Library) against the database, called as the page calls it. Each
''' test signs in to an account of its own, made for it and removed after it.
''' </summary>
Public Class LibraryTests
    Implements System.IDisposable

    ''' <summary>
    ''' Suffixing a new GUID in "N" form (32 hex digits, no hyphens) gives each test its own
    ''' account, because xUnit builds a new instance of the class for every test; Dispose deletes by
    ''' this same id.
    ''' </summary>
    Private ReadOnly UserID As String = "TEST\lib-" & System.Guid.NewGuid().ToString("N")

    ''' <summary>
    ''' Runs before each test. The account row is inserted with only its id, so every other column
    ''' holds what the table supplies for a new row, and the sign-in test expects exactly those
    ''' values.
    ''' </summary>
    Public Sub New()
        Passwordstate.Database.Execute("INSERT INTO users (user_id) VALUES (@UserID)", "UserID", UserID)
    End Sub

    ''' <summary>
    ''' Removes the rows the tests may add for this account before the account row itself, so no row
    ''' of this account is left in the shared database.
    ''' </summary>
    Public Sub Dispose() Implements System.IDisposable.Dispose
        Passwordstate.Database.Execute("DELETE FROM browser_extension_ignored_urls WHERE user_id = @UserID", "UserID", UserID)
        Passwordstate.Database.Execute("DELETE FROM browser_extension_permissions WHERE user_id = @UserID", "UserID", UserID)
        Passwordstate.Database.Execute("DELETE FROM feature_permissions WHERE user_id = @UserID", "UserID", UserID)
        Passwordstate.Database.Execute("DELETE FROM users WHERE user_id = @UserID", "UserID", UserID)
        ' SignIn installs its request as HttpContext.Current; clearing it keeps the next test from
        ' reading this account's session.
        System.Web.HttpContext.Current = Nothing
    End Sub

    ' A request with a session, signed in as Session_Start does it.
    Private Function SignIn(ByVal SignInName As String) As System.Web.SessionState.HttpSessionState
        ' An in-memory request for the preferences page and a response that writes into a
        ' StringWriter, so nothing is sent over the network.
        Dim _Context As New System.Web.HttpContext(New System.Web.HttpRequest("", "http://localhost/preferences/Default.aspx", ""), New System.Web.HttpResponse(New System.IO.StringWriter()))
        ' The arguments are, in order, the session id, empty items, static objects, a 20-minute
        ' timeout, a new session, cookie mode, in-process mode and not read-only. Not read-only
        ' lets the library write values into it.
        Dim _Container As New System.Web.SessionState.HttpSessionStateContainer("test", New System.Web.SessionState.SessionStateItemCollection(), New System.Web.HttpStaticObjectsCollection(), 20, True, System.Web.HttpCookieMode.UseCookies, System.Web.SessionState.SessionStateMode.InProc, False)
        ' Without this the context's Session property stays Nothing.
        System.Web.SessionState.SessionStateUtility.AddHttpSessionStateToContext(_Context, _Container)
        ' The library calls take no context, so they can only reach this session through
        ' HttpContext.Current.
        System.Web.HttpContext.Current = _Context

        ' The id must be in the session before the queries below fill it from the database. Each
        ' SignIn starts from an empty session, so anything read afterwards came from the database,
        ' not from an earlier sign-in.
        _Context.Session("UserID") = SignInName
        Passwordstate.Authenticate.QuerySystemSettings()
        Passwordstate.Authenticate.QueryADAuthenticationDetails(SignInName, False, False)
        Passwordstate.Authenticate.QueryUsersPasswordsKeys(SignInName)
        Return _Context.Session
    End Function

    <Xunit.Fact>
    Public Sub SignInFillsTheSessionInTheFormsThePageReads()
        Dim _Session = SignIn(UserID)

        ' The seeded system settings, in the forms the page compares them with.
        Xunit.Assert.Equal(False, _Session("FormsBasedAuthentication"))
        ' Equal compares these as Object, so the type must match as well as the text:
        ' FormsBasedAuthentication is a Boolean, FormsPasswordPolicy an Integer and the rest
        ' strings.
        Xunit.Assert.Equal("True", _Session("MobileAccessEnabled"))
        Xunit.Assert.Equal("", _Session("HideAuthenticationOptions"))
        Xunit.Assert.Equal("0", _Session("BEAutoLogoutIdle"))
        Xunit.Assert.Equal("False", _Session("ImpersonatingUser"))
        Xunit.Assert.Equal(1, _Session("FormsPasswordPolicy"))
        ' A new account's values, and no Google key.
        Xunit.Assert.Equal("0", _Session("UserAccountSiteID"))
        Xunit.Assert.Equal("-1", _Session("AuthenticationOption"))
        Xunit.Assert.Equal("", _Session("OTPSecretKey"))
        ' The missing key is DBNull, the database's null, not Nothing.
        Xunit.Assert.True(IsDBNull(_Session("GoogleTFSecretKey")))

        ' An existing account passes the status check untouched. (The redirect for a missing one
        ' needs a hosted application: Mono's Response.Redirect reads the site's configuration.)
        Passwordstate.QuerySessionStatus("/preferences/Default.aspx")
        ' Neither a FunctionCall value nor a redirect location is set, so the status check left
        ' the request alone.
        Xunit.Assert.Null(_Session("FunctionCall"))
        Xunit.Assert.Null(System.Web.HttpContext.Current.Response.RedirectLocation)
    End Sub

    <Xunit.Fact>
    Public Sub StrengthScoreFollowsThePolicy()
        ' The policy with id "1", passed as a one-element string array; only its first row is
        ' used.
        Dim _Policy As System.Data.DataRow = Passwordstate.PasswordStrengthPolicy.QueryPasswordStrengthPolicy(New String() {"1"}).Rows(0)
        ' Binds the policy's columns once, so each check below varies only the password; the row's
        ' values go in as they come from the database.
        Dim Score = Function(Password As String) Passwordstate.Password.getPasswordStrength(Password, _Policy("CalculationWeightings"), _Policy("PreferredPasswordLength"), _Policy("MinimumLowerCaseCharacters"), _Policy("MinimumNumericCharacters"), _Policy("MinimumSymbolCharacters"), _Policy("MinimumUpperCaseCharacters"), _Policy("RequiresUpperAndLowerCase"))

        ' Seeded policy: 40;20;20;20, length 12, one of each kind, upper and lower required,
        ' compliance 75 mandatory.
        Xunit.Assert.Equal(75, _Policy("PasswordStrengthCompliance"))
        ' ToString makes the check hold whether the column comes back as a Boolean or as the text
        ' "True".
        Xunit.Assert.Equal("True", _Policy("ComplianceMandatory").ToString())
        Xunit.Assert.Equal(0, Score(""))
        ' Thirteen characters, over the preferred 12, with upper and lower case, digits and a
        ' symbol, so every part of the score is at its most.
        Xunit.Assert.Equal(100, Score("Welcome#2024a"))
        ' 40 * 3/12 + 0 + 20 * (1 + 0) / 2 + 0 = 20
        Xunit.Assert.Equal(20, Score("abc"))
        ' 40 * 6/12 + 20 + 20 + 0 = 60: below compliance
        Xunit.Assert.Equal(60, Score("Abc123"))

        ' Malformed weightings count as 25 each; without the upper-and-lower rule casing counts
        ' letters of either case against the two minimums together.
        ' 25 * 3/12 + 0 + 25 * Min(1, 3/2) + 0 = 31.25
        Xunit.Assert.Equal(31, Passwordstate.Password.getPasswordStrength("abc", "50;50", 12, 1, 1, 1, 1, False))
    End Sub

    <Xunit.Fact>
    Public Sub GenerateMakesThePinsAndSecretsOfThePagesFiveCalls()
        Dim _Session = SignIn(UserID)

        ' GeneratePinButton_Click and GenerateMobilePinButton_Click: digits, exactly the length.
        Dim _ScramblePin As String = Passwordstate.RandomPassword.Generate(True, False, _Session("ScramblePadMinPinLength"), _Session("ScramblePadMinPinLength"), False, False, True, False, False, False, "", False, "", 0, 0, "P", "D", 0, "", False, "")
        ' Each call passes the session's pin length as both minimum and maximum, so the length is
        ' exact; the patterns below show the seeded lengths are 4 and 6.
        Dim _MobilePin As String = Passwordstate.RandomPassword.Generate(True, False, _Session("MobileAccessPinCodeLength"), _Session("MobileAccessPinCodeLength"), False, False, True, False, False, False, "", False, "", 0, 0, "P", "D", 0, "", False, "")
        Xunit.Assert.Matches("^[0-9]{4}$", _ScramblePin)
        Xunit.Assert.Matches("^[0-9]{6}$", _MobilePin)

        ' GenerateOTPSecretButton_Click (Steam: 16, else 32) and GenerateYubiKeyOTPSecretButton_Click:
        ' Base32 characters, at least one and at most eight digits.
        Dim _Secrets() As String = {
            Passwordstate.RandomPassword.Generate(True, False, 16, 16, False, True, True, False, False, False, "", False, "", 1, 8, "P", "D", 0, "0189", False, ""),
            Passwordstate.RandomPassword.Generate(True, False, 32, 32, False, True, True, False, False, False, "", False, "", 1, 8, "P", "D", 0, "0189", False, ""),
            Passwordstate.RandomPassword.Generate(True, False, 32, 32, False, True, True, False, False, False, "", False, "", 1, 8, "P", "D", 0, "0189", False, "")}
        ' The pattern admits only the digits 2 to 7, none of the characters passed in "0189".
        Xunit.Assert.Matches("^[A-Z2-7]{16}$", _Secrets(0))
        Xunit.Assert.Matches("^[A-Z2-7]{32}$", _Secrets(1))
        Xunit.Assert.Matches("^[A-Z2-7]{32}$", _Secrets(2))
        ' Two calls with the same arguments give different secrets.
        Xunit.Assert.NotEqual(_Secrets(1), _Secrets(2))
        ' Counts each secret's digits, which must fall between the 1 and 8 passed to Generate.
        For Each _Secret As String In _Secrets
            Dim _Digits As Integer = System.Text.RegularExpressions.Regex.Matches(_Secret, "[0-9]").Count
            Xunit.Assert.InRange(_Digits, 1, 8)
        Next
    End Sub

    <Xunit.Fact>
    Public Sub HexIsRecognisedAndBytesBecomeBase32()
        ' Upper and lower case hex digits both pass; the empty string and a string with letters
        ' beyond F do not.
        Xunit.Assert.True(Passwordstate.Common.IsHex("0A1bFf"))
        Xunit.Assert.False(Passwordstate.Common.IsHex(""))
        Xunit.Assert.False(Passwordstate.Common.IsHex("JBFHX9CSUMMI2IFV"))

        ' RFC 4648 test vectors: "foobar" and "fooba".
        Xunit.Assert.Equal("MZXW6YTBOI======", Passwordstate.Crypto.HexStringToBase32String("666f6f626172"))
        ' Six bytes are 48 bits, or ten Base32 characters padded to a multiple of eight, hence six
        ' "=" above; five bytes are 40 bits, exactly eight characters, so there is no padding.
        Xunit.Assert.Equal("MZXW6YTB", TwoFactor.Transcoder.Base32Encode(System.Text.Encoding.ASCII.GetBytes("fooba")))

        ' A new Google key: 10 random bytes, 16 Base32 characters.
        Dim _Key As Byte() = New TwoFactor.GoogleTOTP().GenerateEncryptedGoogleTFSecretKey()
        ' Ten bytes are 80 bits, exactly sixteen 5-bit Base32 characters with no padding.
        Xunit.Assert.Equal(10, _Key.Length)
        Xunit.Assert.Matches("^[A-Z2-7]{16}$", TwoFactor.Transcoder.Base32Encode(_Key))
        ' xUnit compares the arrays element by element, so two new keys must differ in content.
        Xunit.Assert.NotEqual(_Key, New TwoFactor.GoogleTOTP().GenerateEncryptedGoogleTFSecretKey())
    End Sub

    <Xunit.Fact>
    Public Sub ResetAddsThePasswordToTheHistory()
        ' ResetUserPassword takes no account id; it acts on the account this sign-in put in the
        ' session.
        SignIn(UserID)
        Xunit.Assert.Equal("", Passwordstate.User.QueryFormsPasswordHistory(UserID))

        ' Each reset is passed the current history and a strength. The history grows oldest first,
        ' joined by "¿", while the password and strength columns keep only the latest.
        Passwordstate.User.ResetUserPassword("First#Pass1", Passwordstate.User.QueryFormsPasswordHistory(UserID), 80)
        Passwordstate.User.ResetUserPassword("Second#Pass2", Passwordstate.User.QueryFormsPasswordHistory(UserID), 90)

        Xunit.Assert.Equal("First#Pass1¿Second#Pass2", Passwordstate.User.QueryFormsPasswordHistory(UserID))
        Dim _Row As System.Data.DataRow = Passwordstate.Database.Query("SELECT forms_password, forms_password_strength FROM users WHERE user_id = @UserID", "UserID", UserID).Rows(0)
        Xunit.Assert.Equal("Second#Pass2", _Row("forms_password"))
        Xunit.Assert.Equal(90, _Row("forms_password_strength"))
    End Sub

    <Xunit.Fact>
    Public Sub AccountPolicyGivesThirtyFiveFieldsAndLocksItsSettings()
        ' A new account without a policy gives 35 empty fields, that is, a value of 34 "¿"
        ' characters and nothing else.
        Dim _Fields() As String = SignIn(UserID)("UserAccountPolicyValues").ToString().Split("¿"c)
        Xunit.Assert.Equal(35, _Fields.Length)
        Xunit.Assert.All(_Fields, Sub(Field) Xunit.Assert.Equal("", Field))

        ' The seeded policy: PasswordVisibility, ShowActionsToolbar, MobileHomePage, the default
        ' template (flag 24, value 26) and NavTreeNodeLimit.
        Passwordstate.Database.Execute("UPDATE users SET account_policy_id = 1, password_visibility = 'True' WHERE user_id = @UserID", "UserID", UserID)
        ' Session values are read only at sign-in, so the policy change needs a new sign-in to
        ' show.
        Dim _Session = SignIn(UserID)
        _Fields = _Session("UserAccountPolicyValues").ToString().Split("¿"c)
        Xunit.Assert.Equal(35, _Fields.Length)
        ' Field 0 is "False" even though the account's own password_visibility was set to 'True';
        ' the session's PasswordVisibility below also follows the policy, not the account.
        Xunit.Assert.Equal("False", _Fields(0))
        Xunit.Assert.Equal("2", _Fields(3))
        Xunit.Assert.Equal("L", _Fields(22))
        Xunit.Assert.Equal("True", _Fields(24))
        Xunit.Assert.Equal("2", _Fields(26))
        Xunit.Assert.Equal("500", _Fields(31))
        ' A field the seeded policy does not set stays empty.
        Xunit.Assert.Equal("", _Fields(5))
        Xunit.Assert.Equal("False", _Session("PasswordVisibility"))
        Xunit.Assert.Equal("500", _Session("NavTreeNodeLimit"))
    End Sub

    <Xunit.Fact>
    Public Sub SavedPreferencesAndSecretsAreWhatTheNextSignInShows()
        Dim _Session = SignIn(UserID)
        ' 33 values in the parameter order of UpdateUserPreferences. _Keys below names the session
        ' key for each one at the same index, so the two arrays must stay aligned.
        Dim _Values() As String = {"17", "True", "False", "en-GB", "3", "2", "False", "4", "Sep#1", "L", "75", "864209", "sid-user",
                                   "pin@example.com", "UserName", "URL", "3", "aa-user", "#112233", "#445566", "duo-user", "True",
                                   "15", "sn-user", "True", "True", "radius-user", "250", "300", "True", "True", "True", "1033"}
        Passwordstate.User.UpdateUserPreferences(_Values(0), _Values(1), _Values(2), _Values(3), _Values(4), _Values(5), _Values(6), _Values(7), _Values(8), _Values(9), _Values(10),
                                                 _Values(11), _Values(12), _Values(13), _Values(14), _Values(15), _Values(16), _Values(17), _Values(18), _Values(19), _Values(20), _Values(21),
                                                 _Values(22), _Values(23), _Values(24), _Values(25), _Values(26), _Values(27), _Values(28), _Values(29), _Values(30), _Values(31), _Values(32))
        ' The session holds the saved colours at once, for the page head's styling.
        Xunit.Assert.Contains("#112233", Passwordstate.ReturnCSSStyling())

        ' These four calls save by account id, separately from the preferences call above.
        Passwordstate.Authenticate.UpdateScramblePadPin("97531", UserID)
        Passwordstate.User.UpdateUsersOTPSettings(UserID, "1", "60", "5", "2", "8", "OTPSECRETBASE32AA")
        Passwordstate.User.UpdateUsersYubiKeyOTPSettings(UserID, "2", "30", "9", "1", "6", "YUBISECRET")
        Passwordstate.User.UpdateGoogleSecretKey(UserID, New Byte() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10})

        ' A fresh sign-in rebuilds the session from the database, so the checks below show what
        ' was stored, not what was left in the old session.
        _Session = SignIn(UserID)
        Dim _Keys() As String = {"HP_PasswordListID", "PasswordVisibility", "AutoGeneratePasswords", "UserCultureInfo", "ShowActionsToolbar", "DefaultPasswordListTemplate",
                                 "EnableSearchStickiness", "AuthenticationOption", "SeparatePassword", "MobileHomePage", "MobileMaxRecords", "MobileAccessPin", "SecurIDUserID",
                                 "TempPinCodeEmailAddress", "SortPasswordListGrids", "SortHomeFolderGrids", "DefaultPasswordListTemplatePermissions", "AuthAnvilUsername",
                                 "UserBaseColor", "UserBackgroundColor", "DuoUserName", "User_BEAutoLogoutAfterClose", "User_BEAutoLogoutIdle", "SafeNetUserName", "CollapseTree",
                                 "HideNodes", "RADIUSUserName", "NavTreeNodeLimit", "HostsNavTreeNodeLimit", "PasswordsLoadOnDemand", "HostsLoadOnDemand", "DefaultRSL", "RDPKeyboard"}
        ' 0 To 32 is inclusive, covering all 33 pairs.
        For i As Integer = 0 To 32
            Xunit.Assert.Equal(_Values(i), _Session(_Keys(i)))
        Next
        Xunit.Assert.Equal("97531", _Session("ScramblePadPin"))
        ' The array literals convert the session values to String, so each set of six is compared
        ' as text in one assertion.
        Xunit.Assert.Equal(New String() {"1", "60", "5", "2", "8", "OTPSECRETBASE32AA"}, New String() {_Session("OTPType"), _Session("TOTPTimeStep"), _Session("HOTPUserCounter"), _Session("TOTPClockDrift"), _Session("HOTPOTPDigits"), _Session("OTPSecretKey")})
        Xunit.Assert.Equal(New String() {"2", "30", "9", "1", "6", "YUBISECRET"}, New String() {_Session("YubiType"), _Session("YubiTOTPTimeStep"), _Session("YubiHOTPUserCounter"), _Session("YubiTOTPClockDrift"), _Session("YubiHOTPOTPDigits"), _Session("YubiSecretKey")})
        Xunit.Assert.Equal(New Byte() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10}, _Session("GoogleTFSecretKey"))

        ' Clearing the Google key (the session no longer holds one).
        Passwordstate.User.UpdateGoogleSecretKey(UserID, _Session("NoSuchKey"))
        ' A session key never set reads as Nothing. Saving it clears the stored key, which the
        ' next sign-in reads back as DBNull.
        Xunit.Assert.True(IsDBNull(SignIn(UserID)("GoogleTFSecretKey")))
    End Sub

    <Xunit.Fact>
    Public Sub IgnoredURLsAndPermissionsComeFromTheData()
        SignIn(UserID)
        ' Each answer is the string "True" or "False" and turns on whether the matching table
        ' holds a row for the account.
        Xunit.Assert.Equal("False", Passwordstate.BrowserExtension.QueryIfUserAllowedToUseExtension(UserID))
        Xunit.Assert.Equal("False", Passwordstate.FeaturePermission.QueryFeaturesAccess("Remote Session Credential Permissions", UserID))
        ' The inserts give no column list, so their values must follow the tables' column order.
        Passwordstate.Database.Execute("INSERT INTO browser_extension_permissions VALUES (@UserID)", "UserID", UserID)
        Passwordstate.Database.Execute("INSERT INTO feature_permissions VALUES ('Remote Session Credential Permissions', @UserID)", "UserID", UserID)
        Xunit.Assert.Equal("True", Passwordstate.BrowserExtension.QueryIfUserAllowedToUseExtension(UserID))
        Xunit.Assert.Equal("True", Passwordstate.FeaturePermission.QueryFeaturesAccess("Remote Session Credential Permissions", UserID))

        Passwordstate.BrowserExtension.AddIgnoredURL("https://a.example", UserID, "0", "False")
        Passwordstate.BrowserExtension.AddIgnoredURL("https://b.example", UserID, "0", "False")
        ' The check below relies on the rows coming back in the order they were added.
        Dim _dt As System.Data.DataTable = Passwordstate.BrowserExtension.QueryIgnoredURLs(UserID)
        Xunit.Assert.Equal(New String() {"https://a.example", "https://b.example"}, New String() {_dt.Rows(0)("URL"), _dt.Rows(1)("URL")})

        ' RadMenu1_ItemClick passes the row's "SettingID¿URL" split in two.
        Dim _Value() As String = (_dt.Rows(0)("SettingID") & "¿" & _dt.Rows(0)("URL")).Split("¿"c)
        ' Deletes by setting id and URL. Only that row goes, so the account's other URL remains.
        Passwordstate.BrowserExtension.DeleteIgnoredURL(CInt(_Value(0)), CStr(_Value(1)))
        _dt = Passwordstate.BrowserExtension.QueryIgnoredURLs(UserID)
        Xunit.Assert.Equal(1, _dt.Rows.Count)
        Xunit.Assert.Equal("https://b.example", _dt.Rows(0)("URL"))
    End Sub

End Class
