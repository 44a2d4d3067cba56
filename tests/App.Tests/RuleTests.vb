''' <summary>
''' The rules, branches and error paths the page's tasks rest on, in the running site: who sees
''' what when the page opens, what Save refuses, and the two-factor and grid rules.
''' </summary>
Public Class RuleTests
    Inherits SiteTest

    ''' <summary>
    ''' The seeded AD account; where a rule is about local accounts, the tests use the local account
    ''' instead.
    ''' </summary>
    Private Const Ajones As String = "CORP\ajones"

    ''' <summary>
    ''' Takes the inner HTML of the select with that id (Singleline lets . match line breaks, and
    ''' the lazy .*? stops at the first &lt;/select&gt;), then returns one match per option: group 1
    ''' holds its attributes and group 2 its text. A missing select gives an empty body and no
    ''' matches.
    ''' </summary>
    Private Shared Function Options(ByVal Page As PageClient, ByVal SelectId As String) As System.Text.RegularExpressions.MatchCollection
        Dim body = System.Text.RegularExpressions.Regex.Match(Page.Html, "<select[^>]*id=""" & SelectId & """[^>]*>(.*?)</select>", System.Text.RegularExpressions.RegexOptions.Singleline).Groups(1).Value
        Return System.Text.RegularExpressions.Regex.Matches(body, "<option([^>]*)>([^<]*)</option>")
    End Function

    ''' <summary>Whether the option with that value is listed, and if so whether it can be chosen.</summary>
    Private Shared Function OptionState(ByVal Page As PageClient, ByVal Value As String) As String
        For Each m As System.Text.RegularExpressions.Match In Options(Page, "AuthenticationOption")
            ' Compares the value attribute exactly; an option whose attribute text contains
            ' "disabled" anywhere counts as disabled.
            If PageClient.Attribute(m.Groups(1).Value, "value") = Value Then Return If(m.Groups(1).Value.Contains("disabled"), "disabled", "enabled")
        Next
        ' No option had the value, so the page left it out entirely, which is different from
        ' showing it disabled.
        Return "absent"
    End Function

    <Xunit.Fact>
    Public Sub LocalAccountGetsThePasswordPanelAndTheManualADOptions()
        ' The local account sees the password panel; options 0 and 5 are shown but cannot be
        ' chosen, while 1 and 2 can.
        Dim page = PageClient.Open("bsmith")
        Xunit.Assert.Contains("id=""Password""", page.Html)
        Xunit.Assert.Equal("disabled", OptionState(page, "0"))
        Xunit.Assert.Equal("disabled", OptionState(page, "5"))
        Xunit.Assert.Equal("enabled", OptionState(page, "1"))
        Xunit.Assert.Equal("enabled", OptionState(page, "2"))
        ' An AD account has neither.
        Dim ad = PageClient.Open(Ajones)
        ' The AD account gets no password panel, and option 0, disabled for the local account, is
        ' enabled here.
        Xunit.Assert.DoesNotContain("id=""Password""", ad.Html)
        Xunit.Assert.Equal("enabled", OptionState(ad, "0"))
    End Sub

    <Xunit.Fact>
    Public Sub AccountPolicyLocksItsSettings()
        ' This seeded account is covered by an account policy.
        Dim page = PageClient.Open("CORP\cpolicy")
        Xunit.Assert.True(page.IsDisabled("RadioButtonList1_0"))
        Xunit.Assert.True(page.IsDisabled("NavTreeNodeLimit"))
        ' The locked field shows the policy's 500.
        Xunit.Assert.Equal("500", page.FieldValue("NavTreeNodeLimit"))
        Xunit.Assert.True(page.IsDisabled("DefaultPasswordListTemplate"))
        ' Each setting the policy locks gets its own alert icon, plus a label for the policy as a
        ' whole.
        For Each alertIcon In {"PasswordVisibilityAlert", "ShowActionsToolbarAlert", "MobileHomePageAlert", "NavTreeNodeLimitAlert", "DefaultPasswordListTemplateAlert", "UserAccountPolicyLabel"}
            Xunit.Assert.Contains("id=""" & alertIcon & """", page.Html)
        Next
        ' A setting the policy does not lock, such as the locale, stays editable.
        Xunit.Assert.False(page.IsDisabled("LocaleComboBox"))
        ' An account with no policy shows no policy label.
        Xunit.Assert.DoesNotContain("id=""UserAccountPolicyLabel""", PageClient.Open(Ajones).Html)
    End Sub

    <Xunit.Fact>
    Public Sub FormsBasedSignInRenamesTheOptionsAndDropsManualAD()
        ' Set before Open, because only a session started after the change sees it.
        SetSystemSetting("forms_based_authentication", True)
        Dim page = PageClient.Open(Ajones)
        ' Group 2 is each option's visible text, so this checks the wording and not the values.
        Dim texts = Options(page, "AuthenticationOption").Cast(Of System.Text.RegularExpressions.Match)().Select(Function(m) m.Groups(2).Value).ToList()
        Xunit.Assert.Contains("Only Forms Based Authentication", texts)
        Xunit.Assert.Contains("Forms and Google Authenticator", texts)
        Xunit.Assert.DoesNotContain("Manual AD Authentication", texts)
        ' Under forms-based sign-in, option 19 is listed but disabled.
        Xunit.Assert.Equal("disabled", OptionState(page, "19"))
        ' With forms-based sign-in, even the AD account gets the password panel.
        Xunit.Assert.Contains("id=""Password""", page.Html)
    End Sub

    <Xunit.Fact>
    Public Sub QueryStringChoosesTheOpenTab()
        ' %20 decodes to a space, so the tab is chosen by its visible title.
        Dim email = PageClient.Open(Ajones, "?SelectedTab=Email%20Notifications")
        Xunit.Assert.Equal("3", email.Fields("RadTabStrip1"))
        ' The tab strip and the multipage must agree; otherwise one tab would be highlighted while
        ' another tab's content showed.
        Xunit.Assert.Equal("3", email.Fields("RadMultiPage1"))
        Dim notification = PageClient.Open(Ajones, "?NavFromNotification=True")
        Xunit.Assert.Equal("4", notification.Fields("RadTabStrip1"))
        ' Arriving from a notification opens tab 4 without the tab being named.
        Xunit.Assert.Equal("4", notification.Fields("RadMultiPage1"))
    End Sub

    <Xunit.Fact>
    Public Sub SystemSettingsBlockSavingMobileAccessAndHiddenOptions()
        ' All three settings are changed before the page opens, so this session sees them
        ' together.
        SetSystemSetting("passive_node", True)
        SetSystemSetting("mobile_access_enabled", False)
        SetSystemSetting("hide_authentication_options", "2:4")
        Dim page = PageClient.Open(Ajones)
        ' On a passive node both save buttons are disabled.
        Xunit.Assert.True(page.IsDisabled("SaveButton"))
        Xunit.Assert.True(page.IsDisabled("SaveCloseButton"))
        ' With mobile access switched off, the page renders the disabled panel in place of the
        ' enabled one.
        Xunit.Assert.Contains("id=""MobileAccessDisabledDIV""", page.Html)
        Xunit.Assert.DoesNotContain("id=""MobileAccessEnabledDIV""", page.Html)
        For Each hidden In {"11", "12", "9", "10"}
            ' The value "2:4" in hide_authentication_options removes options 11, 12, 9 and 10 from
            ' the list entirely.
            Xunit.Assert.Equal("absent", OptionState(page, hidden))
        Next
        ' Option 13 is not among the hidden ones and stays selectable.
        Xunit.Assert.Equal("enabled", OptionState(page, "13"))
    End Sub

    <Xunit.Fact>
    Public Sub SaveRefusesMismatchedReusedAndWeakPasswords()
        Dim page = PageClient.Open("bsmith")
        ' A preference change travels with the bad password so the test can show that a refused
        ' Save stores nothing; the limit stays at 1000.
        page.Fields("NavTreeNodeLimit") = "42"
        page.Fields("Password") = "Aa1!aaaaaaaaaa"
        page.Fields("ConfirmPassword") = "Aa1!bbbbbbbbbb"
        page.PostBack("SaveButton")
        Xunit.Assert.Contains("alert(""The Password and Confirm Password fields do not match.", page.Html)
        ' A refused Save sends no PreferencesSaved call at all, so the page neither reports
        ' success nor closes.
        Xunit.Assert.DoesNotContain("PreferencesSaved('", page.Html)
        Xunit.Assert.Equal("1000", UserValue("bsmith", "nav_tree_node_limit"))

        ' Below the mandatory compliance score of the seeded policy (75).
        page.Fields("Password") = "Abc123"
        ' Its score stays below the policy minimum even though it mixes upper case, lower case and
        ' digits.
        page.Fields("ConfirmPassword") = "Abc123"
        page.PostBack("SaveButton")
        Xunit.Assert.Contains("alert(""The Password you specified does not meet the criteria", page.Html)
        Xunit.Assert.DoesNotContain("PreferencesSaved('", page.Html)
        ' The same password is entered again so that Save and Close is checked too; that button
        ' applies the same rule.
        page.Fields("Password") = "Abc123"
        page.Fields("ConfirmPassword") = "Abc123"
        page.PostBack("SaveCloseButton")
        Xunit.Assert.Contains("alert(""The Password you specified does not meet the criteria", page.Html)
        Xunit.Assert.DoesNotContain("PreferencesSaved('", page.Html)
        ' The current password is unchanged after both refusals.
        Xunit.Assert.Equal("Welcome#2024a", UserValue("bsmith", "forms_password"))

        ' Used before: refused, and nothing is saved.
        page.Fields("Password") = "Welcome#2024a"
        ' Entering the current password again counts as reuse, because it is already in the
        ' history.
        page.Fields("ConfirmPassword") = "Welcome#2024a"
        page.PostBack("SaveButton")
        Xunit.Assert.Contains("alert(""The Password could not be reset as this Password has been used previously.", page.Html)
        Xunit.Assert.DoesNotContain("PreferencesSaved('", page.Html)
        ' The history is unchanged too; a refused reset adds nothing to it.
        Xunit.Assert.Equal("Welcome#2024a", UserValue("bsmith", "forms_password_history"))
        Xunit.Assert.Equal("1000", UserValue("bsmith", "nav_tree_node_limit"))

        ' No new password: the password is kept and the preferences are saved.
        page.PostBack("SaveButton")
        ' The same Save now passes, and the 42 entered at the start is finally stored.
        Xunit.Assert.Contains("PreferencesSaved('False');", page.Html)
        Xunit.Assert.Equal("42", UserValue("bsmith", "nav_tree_node_limit"))
    End Sub

    <Xunit.Fact>
    Public Sub ScramblePadOptionNeedsAPinOfTheSetLength()
        Dim page = PageClient.Open(Ajones)
        ' Option 7 requires a ScramblePad pin; two digits is too short.
        page.Fields("AuthenticationOption") = "7"
        page.Fields("ScramblePadPin") = "12"
        page.PostBack("SaveButton")
        Xunit.Assert.Contains("alert(""Please ensure the ScramblePad Pin Number is of the required length.", page.Html)
        ' The failed Save leaves the stored option at the seeded "0".
        Xunit.Assert.Equal("0", UserValue(Ajones, "authentication_option"))

        page.Fields("ScramblePadPin") = "12345"
        page.PostBack("SaveButton")
        ' Five digits is accepted, and the option and the pin are saved together.
        Xunit.Assert.Equal("7", UserValue(Ajones, "authentication_option"))
        Xunit.Assert.Equal("12345", UserValue(Ajones, "scramble_pad_pin"))
    End Sub

    <Xunit.Fact>
    Public Sub OneTimePasswordSecretMustBeBase32AndSteamGetsSixteen()
        Dim page = PageClient.Open(Ajones)
        page.Fields("OTPType") = "2"
        ' OTP type "2" fills in a time step of 30 on the postback.
        page.PostBack("OTPType")
        Xunit.Assert.Equal("30", page.Fields("TOTPTimeStep"))
        page.Click("GenerateOTPSecretButton")
        ' This type generates 16 Base32 characters instead of the usual 32.
        Xunit.Assert.Matches("^[A-Z2-7]{16}$", page.Fields("OTPSecretKey"))

        ' The characters 0, 1, 8 and 9 are outside the Base32 alphabet A–Z and 2–7, so this key
        ' cannot be Base32.
        page.Fields("OTPSecretKey") = "ABCDEF0123456789"
        page.PostBack("SaveButton")
        Xunit.Assert.Contains("alert(""Your One-Time Password Secret Key appears to be specified in hexidecimal notation", page.Html)
        Xunit.Assert.DoesNotContain("PreferencesSaved('", page.Html)
        ' The refused key leaves the seeded secret stored.
        Xunit.Assert.Equal("JBMRJ6EKCWZR0FQOGWITP2VPTILP1DCI", UserValue(Ajones, "otp_secret_key"))
    End Sub

    <Xunit.Fact>
    Public Sub YubiKeySecretFollowsItsType()
        Dim page = PageClient.Open(Ajones)
        ' Static password: the first 12 characters.
        page.Fields("YubiSecretKey") = "ccccccabcdefghij"
        ' Under the default static type, the 16 characters entered are cut to their first 12.
        page.PostBack("SaveButton")
        Xunit.Assert.Equal("ccccccabcdef", UserValue(Ajones, "yubi_secret_key"))

        ' TOTP: a hex secret is refused.
        page.Fields("YubiType") = "1"
        ' The 0 and 1 rule this out as Base32, and for TOTP the key is refused rather than
        ' converted.
        page.Fields("YubiSecretKey") = "0A1B2C3D"
        page.PostBack("SaveButton")
        Xunit.Assert.Contains("alert(""Your YubiKey TOTP Secret Key appears to be specified in hexidecimal notation", page.Html)
        Xunit.Assert.Equal("ccccccabcdef", UserValue(Ajones, "yubi_secret_key"))

        ' HOTP: a hex secret (spaces dropped) is stored as Base32.
        page.Fields("YubiType") = "2"
        ' Under HOTP, the spaces are dropped and the hex is read as the bytes 0A 1B 2C 3D.
        page.Fields("YubiSecretKey") = "0A 1B 2C 3D"
        page.PostBack("SaveButton")
        Xunit.Assert.Equal("2", UserValue(Ajones, "yubi_type"))
        ' Four bytes are 32 bits, which fill 7 Base32 characters, and one "=" pads the result to
        ' 8; here the padding is stored.
        Xunit.Assert.Equal("BINSYPI=", UserValue(Ajones, "yubi_secret_key"))
    End Sub

    <Xunit.Fact>
    Public Sub HiddenSecretsShowOnlyTheirClearButtons()
        ' With secrets hidden, each two-factor panel is replaced by a variant that offers only a
        ' Clear button.
        SetSystemSetting("hide_2fa_secrets", True)
        ' Stores a YubiKey secret and a Google secret as well, so each of the three panels has a
        ' stored secret to hide.
        Passwordstate.Database.Execute("UPDATE users SET yubi_type = '1', yubi_secret_key = @Key, google_tf_secret_key = @Google WHERE user_id = @UserID", "Key", "JBFHX9CSUMMI2IFV", "Google", New Byte() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10}, "UserID", Ajones)
        Dim page = PageClient.Open(Ajones)
        For Each panel In {"OTP", "YubikeyOTP", "GoogleOTP"}
            Xunit.Assert.Contains("id=""" & panel & "Hidden""", page.Html)
            Xunit.Assert.DoesNotContain("id=""" & panel & "Visible""", page.Html)
        Next

        ' The buttons ending in "2" are the Clear buttons inside the hidden panels.
        page.Click("ClearOTPSecretButton2")
        Xunit.Assert.Equal("", page.Fields("OTPSecretKey"))
        page.Click("ClearYubiKeyOTPSecretButton2")
        Xunit.Assert.Equal("", page.Fields("YubiSecretKey"))
        page.Click("ClearButton2")
        Xunit.Assert.Equal("", page.Fields("SecretKey"))
        ' Once the Google secret is cleared, a new one can be generated again.
        Xunit.Assert.False(page.IsDisabled("GenerateButton"))
    End Sub

    <Xunit.Fact>
    Public Sub IgnoredURLsPageSortAndFilterAndAnEmptyURLAddsNothing()
        ' The "00" format pads the numbers (site01 … site10), so ordinal order matches numeric
        ' order.
        For i = 1 To 10
            Passwordstate.Database.Execute("INSERT INTO browser_extension_ignored_urls (user_id, url) VALUES (@UserID, @URL)", "UserID", Ajones, "URL", "https://site" & i.ToString("00") & ".example")
        Next
        Dim page = PageClient.Open(Ajones)
        ' With 12 URLs the grid shows a first page of 10 rows.
        Xunit.Assert.Equal(10, PageTaskTests.GridURLs(page).Length)
        ' The footer counts all 12: the 10 inserted here plus the 2 seeded ones.
        Xunit.Assert.Contains("12 items", page.Html)

        page.Fields("URL") = ""
        page.PostBack("AddButton")
        ' Adding an empty URL leaves the count at 12.
        Xunit.Assert.Contains("12 items", page.Html)

        page.PostBack("RadGrid1", "Sort$URL")
        Dim ascending = PageTaskTests.GridURLs(page)
        Xunit.Assert.Equal("https://intranet.corp.example", ascending(0))
        Xunit.Assert.Equal(ascending.OrderBy(Function(u) u, System.StringComparer.Ordinal).ToArray(), ascending)
        page.PostBack("RadGrid1", "Page$Next")
        ' Page two holds the last 2 of the 12 in ascending order.
        Xunit.Assert.Equal({"https://site10.example", "https://wiki.corp.example"}, PageTaskTests.GridURLs(page))
        page.PostBack("RadGrid1", "Sort$URL")
        ' Sorting the same column again reverses the order, so the URL that came first now comes
        ' last.
        Xunit.Assert.Equal("https://intranet.corp.example", PageTaskTests.GridURLs(page).Last())

        page.Fields("RadGrid1$Filter$URL") = "CORP"
        page.PostBack("RadGrid1", "Filter")
        ' The filter matches the lowercase "corp" in both URLs and keeps the descending order.
        Xunit.Assert.Equal({"https://wiki.corp.example", "https://intranet.corp.example"}, PageTaskTests.GridURLs(page))
    End Sub

End Class
