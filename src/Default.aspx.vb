' Fills the user preferences page from values held in the session on its first request only, then
' locks whatever a policy or system setting overrides. Page_Load first has the session refreshed
' from the user's stored settings through either the forms-based or the AD path, then copies each
' value into its control. Later blocks only narrow what the user may change. Forms versus AD
' account rules reshape the authentication option list, and a ¿-separated account policy string
' disables single controls and shows their alerts. Mobile, browser extension, site and
' passive-node flags then disable or hide more, and secret values are removed from the session
' once the controls hold them.
Imports System.Drawing
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web
Imports Telerik.Web.UI
Imports System.Web.Security.AntiXss.AntiXssEncoder
Imports Passwordstate



Partial Class preferences_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Handles Me.Load. All work sits inside the Not IsPostBack check, so nothing here runs again
    ''' on a postback and the session is not re-read then.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not Page.IsPostBack Then

            QuerySessionStatus(Page.Request.Url.AbsolutePath)

            litHead.Text = Environment.NewLine + ReturnCSSStyling()

            ' The session flag picks which loader runs. Both branches run before any Session read
            ' further down, so the controls get whatever the session holds after these calls.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                Passwordstate.User.QueryUserSettings()
            Else
                Authenticate.QueryADAuthenticationDetails(HttpContext.Current.Session("UserID"), False, False)
            End If

            ' Called for both account kinds, after the settings loader above.
            Authenticate.QueryUsersPasswordsKeys(HttpContext.Current.Session("UserID"))

            ' Session values are compared as text here, so only the exact string "True" shows the
            ' nested list section. Load on demand is then switched off so its selection can no
            ' longer be changed.
            If Session("NestedPasswordLists") = "True" Then
                NestedPasswordListsDiv.Visible = True
                PasswordsLoadOnDemand.Enabled = False
            End If

            ' Navigation tree values are copied as stored, before the check below reads
            ' PasswordsLoadOnDemand back from its control.
            HideNodes.SelectedValue = Session("HideNodes")
            NavTreeNodeLimit.Text = Session("NavTreeNodeLimit")
            CollapseTree.SelectedValue = Session("CollapseTree")
            PasswordsLoadOnDemand.SelectedValue = Session("PasswordsLoadOnDemand")
            DefaultRSL.SelectedValue = Session("DefaultRSL")

            ' Collapsing and hiding nodes are turned off while passwords load on demand. The
            ' account policy block further down runs later, so a locked field 29 or 30 disables
            ' these controls again even when this branch enabled them.
            If PasswordsLoadOnDemand.SelectedValue = "True" Then
                CollapseTree.Enabled = False
                HideNodes.Enabled = False
            Else
                CollapseTree.Enabled = True
                HideNodes.Enabled = True
            End If

            ' The locale list is filled here so the saved culture can be selected in it a few
            ' lines below.
            PopulateLocaleCombobox()

            ' RadioButtonList1 holds the password visibility choice, and its policy lock is field
            ' 0 of the account policy values.
            RadioButtonList1.SelectedValue = Session("PasswordVisibility")
            AutoGenerateRadio.SelectedValue = Session("AutoGeneratePasswords")
            EnableSearchStickiness.SelectedValue = Session("EnableSearchStickiness")
            SortPasswordListGrids.SelectedValue = Session("SortPasswordListGrids")
            SortHomeFolderGrids.SelectedValue = Session("SortHomeFolderGrids")
            RDPKeyboard.SelectedValue = Session("RDPKeyboard")

            ' Filled before the default template and permission selections are set at the end of
            ' the policy block.
            Populate_PasswordListTemplates_Combo()

            ' This stuff can't be merged into one statement, as if the SQL record is blank, then 'Nothing' is returned, 
            ' not an empty value
            If Session("UserCultureInfo").ToString() <> "" Then
                LocaleComboBox.SelectedValue = Session("UserCultureInfo")
            End If
            If Session("ShowActionsToolbar").ToString() <> "" Then
                ShowActionsToolbar.SelectedValue = Session("ShowActionsToolbar")
            End If

            ' Uses And, so both colours are read. Only when both are empty does the page fall back
            ' to the system-wide theme and disable the pickers. Otherwise both are parsed with
            ' ColorTranslator.FromHtml, so "#336699" becomes RGB 51, 102, 153, and an empty one
            ' gives Color.Empty.
            If Session("UserBaseColor") = "" And Session("UserBackgroundColor") = "" Then
                BaseColorPalette.Enabled = False
                BasePalettePreview.Enabled = False
                BackgroundColorPalette.Enabled = False
                BackgroundPalettePreview.Enabled = False
                ChooseColorTheme.SelectedValue = "SystemWide"
            Else
                BasePalettePreview.SelectedColor = ColorTranslator.FromHtml(Session("UserBaseColor"))
                BackgroundPalettePreview.SelectedColor = ColorTranslator.FromHtml(Session("UserBackgroundColor"))
                ChooseColorTheme.SelectedValue = "MyOwn"
            End If

            ' The authentication choice and each second factor's user name are copied as stored,
            ' before the option list is reshaped below.
            AuthenticationOption.SelectedValue = Session("AuthenticationOption")
            TempPinCodeEmailAddress.Text = Session("TempPinCodeEmailAddress")
            SecurIDUserID.Text = Session("SecurIDUserID")
            AuthAnvilUsername.Text = Session("AuthAnvilUsername")
            DuoUsername.Text = Session("DuoUserName")
            SafeNetUserName.Text = Session("SafeNetUserName")
            RADIUSUserName.Text = Session("RADIUSUserName")

            SetOTPSettings()
            SetYubikeySettings()
            SetGoogleAuthenticatorSettings()

            ' The separate password is written as the input's value attribute so it shows in the
            ' field on render. The session copy is dropped straight after, and again in the
            ' clean-up block further down.
            SeparatePassword.Attributes.Add("value", Session("SeparatePassword").ToString())
            Session.Remove("SeparatePassword")

            ' With a stored minimum of 6 the label reads "(Minimum length is : 6)".
            ScramblePadMinPinLength.Text = "(Minimum length is : " & Session("ScramblePadMinPinLength") & ")"
            If Session("ScramblePadPin") <> "" Then
                ScramblePadPin.Text = Session("ScramblePadPin")
            End If

            ' Forms-based accounts can reset their own password, so QueryPasswordStrengthPolicy
            ' runs before the seven strength limits are read from the session into the
            ' PasswordStrength control. The option list is then relabelled with a Forms prefix,
            ' and the Manual AD, Separate Password and SAML2 choices are hidden or disabled.
            If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
                FormsPasswordReset.Visible = True

                QueryPasswordStrengthPolicy(Session("FormsPasswordPolicy"))

                PasswordStrength.CalculationWeightings = Session("CalculationWeightings")
                PasswordStrength.MinimumLowerCaseCharacters = Session("MinimumLowerCaseCharacters")
                PasswordStrength.MinimumNumericCharacters = Session("MinimumNumericCharacters")
                PasswordStrength.MinimumSymbolCharacters = Session("MinimumSymbolCharacters")
                PasswordStrength.MinimumUpperCaseCharacters = Session("MinimumUpperCaseCharacters")
                PasswordStrength.PreferredPasswordLength = Session("PreferredPasswordLength")
                PasswordStrength.RequiresUpperAndLowerCaseCharacters = Session("RequiresUpperAndLowerCase")

                ' FindItemByText matches the whole display text, so once an item is renamed here
                ' any later lookup can find it only by its new text.
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Text = "Only Forms Based Authentication"
                AuthenticationOption.Items.FindItemByText("Google Authenticator").Text = "Forms and Google Authenticator"
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Text = "Forms and RSA SecurID Authentication"
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Text = "Forms and ScramblePad Authentication"
                AuthenticationOption.Items.FindItemByText("Email Temporary Pin Code").Text = "Forms and Email Temporary Pin Code"
                AuthenticationOption.Items.FindItemByText("AuthAnvil Authentication").Text = "Forms and AuthAnvil Authentication"
                AuthenticationOption.Items.FindItemByText("Duo Authentication").Text = "Forms and Duo Authentication"
                AuthenticationOption.Items.FindItemByText("SafeNet Authentication").Text = "Forms and SafeNet Authentication"
                AuthenticationOption.Items.FindItemByText("One-Time Password").Text = "Forms and One-Time Password"
                AuthenticationOption.Items.FindItemByText("RADIUS Authentication").Text = "Forms and RADIUS Authentication"
                AuthenticationOption.Items.FindItemByText("YubiKey Authentication").Text = "Forms and YubiKey Authentication"

                ' Hide the Manual AD options, as they don't apply to Forms Based Authentication
                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and Duo Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and One-Time Password").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and RADIUS Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Manual AD and YubiKey Authentication").Visible = False
                AuthenticationOption.Items.FindItemByText("Separate Password").Visible = False
                AuthenticationOption.Items.FindItemByText("SAML2 Authentication").Enabled = False
            Else
                ' Under AD authentication, a user ID without a backslash (such as "name" rather
                ' than "DOMAIN\name") is handled as a local account, which also gets the password
                ' reset panel.
                If Session("UserID").ToString().Contains("\") = False Then
                    FormsPasswordReset.Visible = True

                    ' Only here for showing which policy an administrator will be when resetting passwords
                    QueryPasswordStrengthPolicy(Session("FormsPasswordPolicy"))
                End If
            End If

            ' Index 3 is set on both the tab strip and the multipage so the highlighted tab and
            ' the page shown stay matched. Changing only one would show a different page from the
            ' selected tab.
            If Request.QueryString("SelectedTab") = "Email Notifications" Then
                RadTabStrip1.SelectedIndex = 3
                RadMultiPage1.SelectedIndex = 3
            End If

            ' Check to see if Manual AD Authentication is being used - if so disable some authentication options
            Dim AccountPolicyEnabled As Boolean = False
            ' AccountPolicyEnabled ends True only for a local account under AD authentication.
            ' Every forms-based account and every domain account leaves it False.
            If HttpContext.Current.Session("FormsBasedAuthentication") = False Then
                If Session("UserID").ToString().Contains("\") = False Then
                    ' Deal with local user accounts when Manual AD auth is being used
                    AccountPolicyEnabled = True
                Else
                    AccountPolicyEnabled = False
                End If
            Else
                AccountPolicyEnabled = False
            End If

            ' Either a local account or the ADAnonymousEnabled flag limits the user to the
            ' system-wide option and the Manual AD variants. The passthrough and AD-based
            ' second-factor choices, Separate Password and SAML2 are disabled.
            If AccountPolicyEnabled = True Or Session("ADAnonymousEnabled") = True Then
                AuthenticationOption.Items.FindItemByText("Use the System Wide Authentication Settings").Enabled = True
                AuthenticationOption.Items.FindItemByText("Passthrough AD Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Google Authenticator").Enabled = False
                AuthenticationOption.Items.FindItemByText("RSA SecurID Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("ScramblePad Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Email Temporary Pin Code").Enabled = False
                AuthenticationOption.Items.FindItemByText("AuthAnvil Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("Duo Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("SafeNet Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("One-Time Password").Enabled = False
                AuthenticationOption.Items.FindItemByText("RADIUS Authentication").Enabled = False
                AuthenticationOption.Items.FindItemByText("YubiKey Authentication").Enabled = False

                ' Enable some just for local user accounts
                AuthenticationOption.Items.FindItemByText("Manual AD Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Google Authenticator").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and RSA SecurID Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and ScramblePad Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Email Temporary Pin Code").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and AuthAnvil Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and Duo Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and SafeNet Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and One-Time Password").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and RADIUS Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Manual AD and YubiKey Authentication").Enabled = True
                AuthenticationOption.Items.FindItemByText("Separate Password").Enabled = False
                AuthenticationOption.Items.FindItemByText("SAML2 Authentication").Enabled = False

            End If

            ' Mobile values are set here, before the mobile access check below, which may then
            ' disable these same controls.
            MobileHomePage.SelectedValue = Session("MobileHomePage")
            MobileMaxRecords.Text = Session("MobileMaxRecords")
            MobileAccessPinCodeLength.Text = "(Minimum length is : " & Session("MobileAccessPinCodeLength") & ")"
            MobileAccessPin.Text = Session("MobileAccessPin")

            HostsNavTreeNodeLimit.Text = Session("HostsNavTreeNodeLimit")
            HostsLoadOnDemand.SelectedValue = Session("HostsLoadOnDemand")

            ' Account policy values are stored as one string split on ¿ into positional fields. A
            ' non-empty field means the policy fixes that setting, so its control is disabled and
            ' its alert shown. Field 34 is read, so the string must split into at least 35 fields.
            Dim PolicyValues() As String = HttpContext.Current.Session("UserAccountPolicyValues").ToString().Split("¿")

            ' PolicyInPlace records whether any field locked a control, so the general policy
            ' label is shown once at the end.
            Dim PolicyInPlace As Boolean = False

            If PolicyValues(0) <> "" Then
                RadioButtonList1.Enabled = False
                PasswordVisibilityAlert.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(1) <> "" Then
                AutoGenerateRadio.Enabled = False
                AutoGeneratePasswordAlert.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(2) <> "" Then
                EnableSearchStickiness.Enabled = False
                EnableSearchStickinessAlert.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(3) <> "" Then
                ShowActionsToolbar.Enabled = False
                ShowActionsToolbarAlert.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(4) <> "" Then
                LocaleComboBox.Enabled = False
                LocaleAlert.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(5) <> "" Then
                AuthenticationOption.Enabled = False
                AuthenticationOptionAlert.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(6) <> "" Then
                BasePalettePreview.Enabled = False
                BaseColorPalette.Enabled = False
                ColorThemeAlert1.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(7) <> "" Then
                BackgroundPalettePreview.Enabled = False
                BackgroundColorPalette.Enabled = False
                ColorThemeAlert2.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(14) <> "" Then
                SortPasswordListGrids.Enabled = False
                SortPasswordListGridsAlert.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(21) <> "" Then
                SortHomeFolderGrids.Enabled = False
                SortHomeFolderGridsAlert.Visible = True
                PolicyInPlace = True
            End If

            If PolicyValues(22) <> "" Then
                MobileHomePage.Enabled = False
                MobileHomePageAlert.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(23) <> "" Then
                MobileMaxRecords.Enabled = False
                MobileMaxRecordsAlert.Visible = True
                PolicyInPlace = True
            End If


            ' Fields 24 and 25 only flag the lock, while the enforced template and permission
            ' values come from fields 26 and 27. Those values overwrite the session entries, so
            ' the reselection after this block picks the same values.
            If PolicyValues(24) <> "" Then
                Session("DefaultPasswordListTemplate") = PolicyValues(26)
                DefaultPasswordListTemplateAlert.Visible = True
                PolicyInPlace = True
                DefaultPasswordListTemplate.SelectedValue = Session("DefaultPasswordListTemplate")
                DefaultPasswordListTemplate.Enabled = False
            End If
            If PolicyValues(25) <> "" Then
                Session("DefaultPasswordListTemplatePermissions") = PolicyValues(27)
                DefaultPasswordListTemplatePermissionsAlert.Visible = True
                PolicyInPlace = True
                DefaultPasswordListTemplatePermissions.SelectedValue = Session("DefaultPasswordListTemplatePermissions")
                DefaultPasswordListTemplatePermissions.Enabled = False
            End If
            ' Fields 29 and 30 share NavTreeDefaultsAlert, so it appears when either one is
            ' locked.
            If PolicyValues(29) <> "" Then
                CollapseTree.Enabled = False
                NavTreeDefaultsAlert.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(30) <> "" Then
                HideNodes.Enabled = False
                NavTreeDefaultsAlert.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(31) <> "" Then
                NavTreeNodeLimit.Enabled = False
                NavTreeNodeLimitAlert.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(32) <> "" Then
                PasswordsLoadOnDemand.Enabled = False
                PasswordsLoadOnDemandAlert.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(33) <> "" Then
                HostsNavTreeNodeLimit.Enabled = False
                HostsNavTreeNodeLimitAlert.Visible = True
                PolicyInPlace = True
            End If
            If PolicyValues(34) <> "" Then
                HostsLoadOnDemand.Enabled = False
                HostsLoadOnDemandAlert.Visible = True
                PolicyInPlace = True
            End If

            If PolicyInPlace = True Then
                UserAccountPolicyLabel.Visible = True
            End If

            ' Runs for every user, locked or not. Where a policy set the session entries above,
            ' this repeats the same selection; otherwise it applies the user's saved choice.
            DefaultPasswordListTemplate.SelectedValue = Session("DefaultPasswordListTemplate")
            DefaultPasswordListTemplatePermissions.SelectedValue = Session("DefaultPasswordListTemplatePermissions")


            ' Mobile Settings
            If Session("MobileAccessEnabled") = "False" Then
                MobileAccessEnabledDIV.Visible = False
                MobileAccessDisabledDIV.Visible = True
                MobileHomePage.Enabled = False
                MobileMaxRecords.Enabled = False
                MobileAccessPin.Enabled = False
                GenerateMobilePinButton.Enabled = False
                GenerateMobilePinButton.ToolTip = "Disabled by your Passwordstate Security Administrator(s)"
            End If


            ' Browser Extension Settings - unfortunately due to the nature of these settings, allowing the user to change them will be tricky (ie. view code of script for extension will be required)
            ' Need to disable these controls in Extension Preferences if the Browser Extension is configured at a system level
            If Session("BEAutoLogoutAfterClose") = "True" Then
                ' Any system value other than "True" leaves the user's own stored choice shown and
                ' editable.
                BEAutoLogoutAfterClose.SelectedValue = True
                BEAutoLogoutAfterClose.Enabled = False
                BrowserSystemSettingsApplied.Visible = True
            Else
                BEAutoLogoutAfterClose.SelectedValue = Session("User_BEAutoLogoutAfterClose")
            End If

            ' A system idle timeout of "0" is treated as no system value, so the user's own value
            ' is shown. Any other value, such as "15", is shown and locked.
            If Session("BEAutoLogoutIdle") <> "0" Then
                BEAutoLogoutIdle.Text = Session("BEAutoLogoutIdle")
                BEAutoLogoutIdle.Enabled = False
                BrowserSystemSettingsApplied.Visible = True
            Else
                BEAutoLogoutIdle.Text = Session("User_BEAutoLogoutIdle")
            End If

            ' Both permission checks return text, so only the exact string "False" hides the tab.
            If BrowserExtension.QueryIfUserAllowedToUseExtension(Session("UserID")) = "False" Then
                RadTabStrip1.FindTabByText("Browser Extension").Visible = False
            End If

            ' Visibility of the Hosts Tab
            If FeaturePermission.QueryFeaturesAccess("Remote Session Credential Permissions", Session("UserID")) = "False" Then
                RadTabStrip1.FindTabByText("Hosts Tab").Visible = False
            End If

            ' Secret and key values are cleared from the session only after every control above
            ' has copied them. A read moved below this block would get Nothing.
            Session.Remove("SeparatePassword")
            Session.Remove("ScramblePadPin")
            Session.Remove("MobileAccessPin")
            Session.Remove("APIKey")
            Session.Remove("RemoteSessionAPIKey")
            Session.Remove("OTPSecretKey")
            Session.Remove("YubiSecretKey")

            ' During impersonation the PINs and the separate password are masked only after being
            ' read from session. The session copies are already gone, so only the masked text is
            ' rendered.
            If Session("ImpersonatingUser") = "True" Then
                ' Impersonation also hides the password reset panel and disables the browser
                ' extension and hosts tabs, though they stay visible.
                FormsPasswordReset.Visible = False
                RadTabStrip1.FindTabByText("Browser Extension").Enabled = False
                RadTabStrip1.FindTabByText("Hosts Tab").Enabled = False

                If MobileAccessPin.Text <> "" Then MobileAccessPin.Text = MaskPassword(MobileAccessPin.Text)
                If ScramblePadPin.Text <> "" Then ScramblePadPin.Text = MaskPassword(ScramblePadPin.Text)
                If SeparatePassword.Attributes("value") <> "" Then SeparatePassword.Attributes("value") = MaskPassword(SeparatePassword.Attributes("value"))
            End If


            ' Selecting the Authentication Options tab needs both the tab and its page view marked
            ' selected, as with the index-based selection above.
            If Request.QueryString("NavFromNotification") = "True" Then
                RadTabStrip1.FindTabByText("Authentication Options").Selected = True
                RadMultiPage1.FindPageViewByID("AuthenticationOptionsPage").Selected = True
            End If


            ' Runs after the permission checks above, so a site ID other than "0" hides both tabs
            ' whatever those checks returned.
            If HttpContext.Current.Session("UserAccountSiteID") <> "0" Then
                RadTabStrip1.FindTabByText("Browser Extension").Visible = False
                RadTabStrip1.FindTabByText("Hosts Tab").Visible = False
            End If


            ' Called after all renaming, hiding and enabling of the authentication option list
            ' above.
            HideSelectedAuthenticationOptions()


            ' On a passive node the save buttons are disabled, their client-side click script
            ' removed and a disabled style applied. The PIN button is hidden, and the mobile PIN
            ' button is disabled with its tooltip replaced.
            If Session("PassiveNode") = True Then
                SaveButton.Enabled = False
                SaveButton.OnClientClick = Nothing
                SaveButton.CssClass = "stLink2_Disabled"

                SaveCloseButton.Enabled = False
                SaveCloseButton.OnClientClick = Nothing
                SaveCloseButton.CssClass = "stLink2_Disabled"

                GeneratePinButton.Visible = False
                GenerateMobilePinButton.Enabled = False
                GenerateMobilePinButton.ToolTip = "Disabled when using the High Availability instance of Passwordstate"
            End If

        End If
    End Sub

End Class
