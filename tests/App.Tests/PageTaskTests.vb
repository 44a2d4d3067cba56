''' <summary>
''' Each task a user does on the Preferences page, once, the way a browser does it in the running
''' site, signed in as a seeded account (src/schema.sql).
''' </summary>
Public Class PageTaskTests
    Inherits SiteTest

    ''' <summary>
    ''' The seeded AD account that most tests here sign in as; its backslash form is the user_id the
    ''' database helpers in SiteTest look up.
    ''' </summary>
    Private Const Ajones As String = "CORP\ajones"

    ''' <summary>
    ''' Builds an anchored regex for a Base32 secret of exactly Length characters from the alphabet
    ''' A–Z and 2–7; for example, 16 gives ^[A-Z2-7]{16}$.
    ''' </summary>
    Private Shared Function Base32Pattern(ByVal Length As Integer) As String
        Return "^[A-Z2-7]{" & Length & "}$"
    End Function

    <Xunit.Fact>
    Public Sub OpenShowsTheSavedValuesInAllSevenTabs()
        Dim page = PageClient.Open(Ajones)
        Xunit.Assert.Equal(System.Net.HttpStatusCode.OK, page.Status)
        ' Counts the tab list items that are rendered; there should be one for each of the seven
        ' tabs.
        Xunit.Assert.Equal(7, System.Text.RegularExpressions.Regex.Matches(page.Html, "<li class=""rtsLI").Count)
        ' The tab strip's posted value is the selected tab's index, so "0" means the page opens on
        ' its first tab.
        Xunit.Assert.Equal("0", page.Fields("RadTabStrip1"))
        ' Passwords, Hosts, Miscellaneous, Color Theme, Authentication, Mobile, Browser Extension.
        Xunit.Assert.Equal("1000", page.Fields("NavTreeNodeLimit"))
        Xunit.Assert.Equal("1000", page.Fields("HostsNavTreeNodeLimit"))
        Xunit.Assert.Equal("en-US", page.Fields("LocaleComboBox"))
        Xunit.Assert.Equal("Title", page.Fields("SortPasswordListGrids"))
        Xunit.Assert.Equal("1", page.Fields("DefaultPasswordListTemplate"))
        Xunit.Assert.Equal("MyOwn", page.Fields("ChooseColorTheme"))
        ' The saved own colour theme shows only in the rendered markup, so this checks the HTML
        ' and not a field.
        Xunit.Assert.Contains("#2E7D32", page.Html)
        Xunit.Assert.Equal("0", page.Fields("AuthenticationOption"))
        Xunit.Assert.Equal("2468", page.Fields("ScramblePadPin"))
        Xunit.Assert.Equal("JBMRJ6EKCWZR0FQOGWITP2VPTILP1DCI", page.Fields("OTPSecretKey"))
        Xunit.Assert.Equal("25", page.Fields("MobileMaxRecords"))
        Xunit.Assert.Equal("135790", page.Fields("MobileAccessPin"))
        Xunit.Assert.Contains("https://intranet.corp.example", page.Html)
    End Sub

    <Xunit.Fact>
    Public Sub SaveStoresTheChangedValuesAndShowsThem()
        Dim page = PageClient.Open(Ajones)
        ' Each changed field sits on a different tab, so one Save writes values from several tabs
        ' at once.
        page.Fields("NavTreeNodeLimit") = "4321"
        page.Fields("LocaleComboBox") = "fr-FR"
        page.Fields("SortPasswordListGrids") = "URL"
        page.Fields("MobileHomePage") = "L"
        page.PostBack("SaveButton")

        ' The page answers a Save with this script call, whose argument tells whether the page
        ' should close afterwards ('False' for Save).
        Xunit.Assert.Contains("PreferencesSaved('False');", page.Html)
        ' Reads the column straight from the database, which shows the value was stored and not
        ' just echoed back in the form.
        Xunit.Assert.Equal("4321", UserValue(Ajones, "nav_tree_node_limit"))
        Xunit.Assert.Equal("fr-FR", UserValue(Ajones, "user_culture_info"))
        Xunit.Assert.Equal("URL", UserValue(Ajones, "sort_password_list_grids"))
        Xunit.Assert.Equal("L", UserValue(Ajones, "mobile_home_page"))

        ' Reloading the page starts from the stored row, so the saved values must come back as the
        ' fields' initial values.
        page.Reload()
        Xunit.Assert.Equal("4321", page.Fields("NavTreeNodeLimit"))
        Xunit.Assert.Equal("fr-FR", page.Fields("LocaleComboBox"))
        Xunit.Assert.Equal("URL", page.Fields("SortPasswordListGrids"))
        Xunit.Assert.Equal("L", page.Fields("MobileHomePage"))
    End Sub

    <Xunit.Fact>
    Public Sub SaveAndCloseSavesThenLeavesThePage()
        Dim page = PageClient.Open(Ajones)
        page.Fields("MobileMaxRecords") = "33"
        page.PostBack("SaveCloseButton")

        ' Save and Close gives 'True', so the page's script closes the page instead of staying on
        ' it.
        Xunit.Assert.Contains("PreferencesSaved('True');", page.Html)
        Xunit.Assert.Equal("33", UserValue(Ajones, "mobile_max_records"))
    End Sub

    <Xunit.Fact>
    Public Sub ResetOwnPasswordKeepsItInTheHistory()
        ' Builds "Aa1!" plus 10 lowercase hex characters from a new GUID, 14 characters in all, so
        ' each run uses a password that is not already in the history.
        Dim newPassword = "Aa1!" & System.Guid.NewGuid().ToString("N").Substring(0, 10)
        ' A local (forms) account, the only kind that gets the password fields.
        Dim page = PageClient.Open("bsmith")
        page.Fields("Password") = newPassword
        page.Fields("ConfirmPassword") = newPassword
        page.PostBack("SaveButton")

        Xunit.Assert.Contains("PreferencesSaved('False');", page.Html)
        Xunit.Assert.Equal(newPassword, UserValue("bsmith", "forms_password"))
        ' The history keeps the earlier password, then the ¿ separator, then the new one, so
        ' setting a password adds to the history instead of replacing it.
        Xunit.Assert.Equal("Welcome#2024a¿" & newPassword, UserValue("bsmith", "forms_password_history"))
    End Sub

    <Xunit.Fact>
    Public Sub GenerateScramblePadPinGivesDigitsOfTheSetLength()
        Dim page = PageClient.Open(Ajones)
        page.Click("GeneratePinButton", Image:=True)
        ' Four digits, the same length as the seeded pin shown when the page opens.
        Xunit.Assert.Matches("^[0-9]{4}$", page.Fields("ScramblePadPin"))
    End Sub

    <Xunit.Fact>
    Public Sub GenerateMobileAccessPinGivesDigitsOfTheSetLength()
        Dim page = PageClient.Open(Ajones)
        page.Click("GenerateMobilePinButton", Image:=True)
        ' The mobile pin is six digits, matching the seeded mobile pin, so each pin uses its own
        ' set length.
        Xunit.Assert.Matches("^[0-9]{6}$", page.Fields("MobileAccessPin"))
    End Sub

    <Xunit.Fact>
    Public Sub GoogleAuthenticatorSecretIsGeneratedShownAndSaved()
        Dim page = PageClient.Open(Ajones)
        page.Click("GenerateButton")
        ' The secret is read back from the form right after it is generated, before anything is
        ' saved.
        Dim secret = page.Fields("SecretKey")
        Xunit.Assert.Matches(Base32Pattern(16), secret)
        ' The QR code for the new secret is rendered inline as SVG.
        Xunit.Assert.Contains("<svg", page.Html)

        page.PostBack("SaveButton")
        ' The Google secret is stored as raw bytes, not as text.
        Dim key = CType(UserValue(Ajones, "google_tf_secret_key"), Byte())
        ' Encoding the stored bytes back to Base32 must give the secret that was shown; 10 bytes
        ' make two full 5-byte blocks, 16 characters with no "=" padding, so TrimEnd only matters
        ' for other lengths.
        Xunit.Assert.Equal(secret, TwoFactor.Transcoder.Base32Encode(key).TrimEnd("="c))

        page.Reload()
        ' A stored secret opens masked as one asterisk per character of the 16-character secret.
        Xunit.Assert.Equal(New String("*"c, 16), page.Fields("SecretKey"))
        page.Click("ShowButton")
        Xunit.Assert.Equal(secret, page.Fields("SecretKey"))
        ' Show works as a toggle: the first click reveals the secret and the second click masks it
        ' again.
        page.Click("ShowButton")
        Xunit.Assert.Equal(New String("*"c, 16), page.Fields("SecretKey"))
        page.Click("ClearButton")
        ' Clear empties the field in the form only; this test does not save afterwards.
        Xunit.Assert.Equal("", page.Fields("SecretKey"))
    End Sub

    <Xunit.Fact>
    Public Sub OneTimePasswordSecretIsGeneratedAndSaved()
        Dim page = PageClient.Open(Ajones)
        page.Fields("OTPType") = "1"
        ' Posting back the type change switches which inputs are enabled: type "1" uses the
        ' counter and disables the time step.
        page.PostBack("OTPType")
        Xunit.Assert.True(page.IsDisabled("TOTPTimeStep"))
        Xunit.Assert.False(page.IsDisabled("HOTPUserCounter"))
        page.Click("GenerateOTPSecretButton")
        Xunit.Assert.Equal("otpauth://hotp/Passwordstate-CORP-ajones?secret=" & page.Fields("OTPSecretKey") & "&counter=0", page.BarcodeText("OTPBarcode"))

        page.Fields("OTPType") = "0"
        ' The type is changed without its own postback, so the Generate click carries type "0" and
        ' gets the 32-character form of the secret.
        page.Click("GenerateOTPSecretButton")
        Dim secret = page.Fields("OTPSecretKey")
        Xunit.Assert.Matches(Base32Pattern(32), secret)
        Xunit.Assert.Contains("<svg", page.Html)

        page.PostBack("SaveButton")
        ' This OTP secret is stored as the Base32 text itself, unlike the Google secret, which is
        ' stored as bytes.
        Xunit.Assert.Equal(secret, UserValue(Ajones, "otp_secret_key"))

        ' A stored counter-based secret: its QR code carries the counter.
        Passwordstate.Database.Execute("UPDATE users SET otp_type = '1', hotp_user_counter = '7' WHERE user_id = @UserID", "UserID", Ajones)
        ' Opening the page again makes it load the counter type and counter 7 that were just
        ' written to the database.
        page = PageClient.Open(Ajones)
        page.Click("ShowOTPSecretButton")
        ' The stored counter 7, and not 0, goes into the URI, so an authenticator app resumes at
        ' the right count.
        Xunit.Assert.Equal("otpauth://hotp/Passwordstate-CORP-ajones?secret=" & secret & "&counter=7", page.BarcodeText("OTPBarcode"))
    End Sub

    <Xunit.Fact>
    Public Sub YubiKeyTotpSecretIsGeneratedAndSaved()
        Dim page = PageClient.Open(Ajones)
        page.Fields("YubiType") = "1"
        ' YubiKey type "1" is the reverse of OTP type "1": the time step is enabled and the
        ' counter is disabled.
        page.PostBack("YubiType")
        Xunit.Assert.False(page.IsDisabled("YubiTOTPTimeStep"))
        Xunit.Assert.True(page.IsDisabled("YubiHOTPUserCounter"))

        page.Click("GenerateYubiKeyOTPSecretButton")
        Dim secret = page.Fields("YubiSecretKey")
        Xunit.Assert.Matches(Base32Pattern(32), secret)
        Xunit.Assert.Contains("<svg", page.Html)

        page.PostBack("SaveButton")
        Xunit.Assert.Equal("1", UserValue(Ajones, "yubi_type"))
        Xunit.Assert.Equal(secret, UserValue(Ajones, "yubi_secret_key"))
    End Sub

    <Xunit.Fact>
    Public Sub OwnColorThemeStylesThePageAndSystemWideClearsIt()
        Dim page = PageClient.Open(Ajones)
        ' Reads every BasePalettePreview swatch value in page order, joined with commas; it reads
        ' page.Html each time it is called, so after a postback it reflects the new page.
        Dim palette = Function() String.Join(",", System.Text.RegularExpressions.Regex.Matches(page.Html, "name=""BasePalettePreview"" value=""([^""]+)""").Cast(Of System.Text.RegularExpressions.Match)().Select(Function(m) m.Groups(1).Value))
        Dim before = palette()
        page.Fields("BaseColorPalette") = "Office"
        page.PostBack("BaseColorPalette")
        ' Choosing another base palette re-renders the swatches, so the joined list must change.
        Xunit.Assert.NotEqual(before, palette())

        page.Fields("BasePalettePreview") = "custom"
        ' The custom swatch posts its colour under a name of its own, next to the radio value
        ' "custom".
        page.Fields("BasePalettePreview$custom") = "#123456"
        page.PostBack("SaveButton")
        Xunit.Assert.Equal("#123456", UserValue(Ajones, "base_color"))
        page.Reload()
        ' Only the part before </head> is searched, which shows the saved colour styles the page
        ' itself and not just the input field.
        Xunit.Assert.Contains("#123456", page.Html.Substring(0, page.Html.IndexOf("</head>")))

        page.Fields("ChooseColorTheme") = "SystemWide"
        ' Posts back the first radio item of the theme list, where SystemWide sits, before saving.
        page.PostBack("ChooseColorTheme_0")
        page.PostBack("SaveButton")
        Xunit.Assert.Equal("", UserValue(Ajones, "base_color"))
        ' Switching to the system-wide theme saves the own colours as empty strings.
        Xunit.Assert.Equal("", UserValue(Ajones, "background_color"))
    End Sub

    <Xunit.Fact>
    Public Sub LoadOnDemandSwitchesOffTheTreeOptions()
        Dim page = PageClient.Open(Ajones)
        Xunit.Assert.False(page.IsDisabled("CollapseTree_0"))
        page.Fields("HideNodes") = "True"
        page.Fields("PasswordsLoadOnDemand") = "True"
        ' The postback from the load-on-demand radio is what makes the page apply the tree rules.
        page.PostBack("PasswordsLoadOnDemand_0")

        Xunit.Assert.True(page.IsDisabled("CollapseTree_0"))
        Xunit.Assert.True(page.IsDisabled("HideNodes_0"))
        ' Hide Nodes was set to True in the same post but comes back False, so load on demand both
        ' disables that option and turns it off.
        Xunit.Assert.Equal("False", page.CheckedValue("HideNodes"))
    End Sub

    <Xunit.Fact>
    Public Sub IgnoredURLsAreAddedListedAndDeleted()
        Dim page = PageClient.Open(Ajones)
        page.Fields("URL") = "https://one.example"
        page.PostBack("AddButton")
        page.Fields("URL") = "https://two.example"
        page.PostBack("AddButton")
        ' The two seeded URLs come first, then the added ones in the order they were added.
        Xunit.Assert.Equal({"https://intranet.corp.example", "https://wiki.corp.example", "https://one.example", "https://two.example"}, GridURLs(page))

        ' The row menu's Delete, with the value the page's script gives it.
        Dim row = System.Text.RegularExpressions.Regex.Match(page.Html, "<tr[^>]*data-settingid=""(\d+)""[^>]*data-url=""https://one.example""")
        ' The row's position in the grid becomes part of the control names of that row's menu.
        Dim index = GridURLs(page).ToList().IndexOf("https://one.example")
        ' Fills in the value the page's script would set for the menu: the setting id from the
        ' row's data attribute, then ¿, then the URL.
        page.Fields("RadGrid1$r" & index & "$RadMenu1$Value") = row.Groups(1).Value & "¿https://one.example"
        ' The menu postback with this event argument performs the delete.
        page.PostBack("RadGrid1$r" & index & "$RadMenu1", "0:0")
        Xunit.Assert.Equal({"https://intranet.corp.example", "https://wiki.corp.example", "https://two.example"}, GridURLs(page))
        ' The database now holds 3 rows for the account (4 minus the deleted one), so the delete
        ' reached the table and not just the grid.
        Xunit.Assert.Equal(3L, Passwordstate.Database.Scalar("SELECT count(*) FROM browser_extension_ignored_urls WHERE user_id = @UserID", "UserID", Ajones))
    End Sub

    ''' <summary>The URLs of the grid's rows, in the order shown.</summary>
    Friend Shared Function GridURLs(ByVal Page As PageClient) As String()
        ' Attribute values arrive HTML-encoded, so each one is decoded to get the URL as it was
        ' stored.
        Return System.Text.RegularExpressions.Regex.Matches(Page.Html, "<tr[^>]*data-url=""([^""]*)""").Cast(Of System.Text.RegularExpressions.Match)().Select(Function(m) System.Net.WebUtility.HtmlDecode(m.Groups(1).Value)).ToArray()
    End Function

End Class
