' Drives the authentication and save side of the preferences page. The Set methods copy the
' one-time-password, hardware-key and authenticator settings from session state into the form.
' They also build otpauth URIs for the QR barcodes and choose which of each pair of secret panels
' is shown. HideSelectedAuthenticationOptions hides the sign-in choices listed in session, and the
' ignored-URL handlers add, list and delete grid entries. Both save buttons check any new password
' and then call SavePreferences, which saves the password, calls Save2FASecrets and writes the
' preferences only when both succeed. Save2FASecrets writes only the blocks whose visible panel is
' showing, so the panel visibility chosen by the Set methods decides what is written.
Imports System.Drawing
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Public Class preferences_default
    Inherits System.Web.UI.Page
    Implements System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' Loads the OTP type, time step, clock drift, counter and digit values from session, then sets
    ''' up the secret box, QR barcode and field states to match; the session values overwrite
    ''' whatever the controls held before.
    ''' </summary>
    Public Sub SetOTPSettings()
        OTPType.SelectedValue = Session("OTPType")
        TOTPTimeStep.Text = Session("TOTPTimeStep")
        TOTPClockDrift.Text = Session("TOTPClockDrift")
        HOTPUserCounter.Text = Session("HOTPUserCounter")
        HOTPOTPDigits.Text = Session("HOTPOTPDigits")

        OTPBarcode.Visible = False

        ' With no stored secret, the visible panel is shown so a key can be entered, and no URI or
        ' barcode text is built.
        If Session("OTPSecretKey") = "" Then
            OTPHidden.Visible = False
            OTPVisible.Visible = True
        Else
            ' A password-mode TextBox does not render its Text, so the secret goes into the value
            ' attribute to keep it in the masked box.
            OTPSecretKey.Attributes.Add("value", Session("OTPSecretKey").ToString())
            OTPSecretKey.TextMode = TextBoxMode.Password

            Dim UserName As String = "Passwordstate-" & Session("UserID")
            Dim URL As String = ""

            UserName = UserName.Replace("\", "-")

            ' Type 0 adds the time step as the period, type 1 adds the counter, and type 2 adds
            ' only the secret; any other type leaves URL empty, giving the barcode empty text.
            Select Case OTPType.SelectedValue
                Case "0" ' TOTP
                    URL = String.Format("otpauth://totp/{0}?secret={1}&period={2}", UserName, Session("OTPSecretKey"), TOTPTimeStep.Text)
                Case "1" ' HOTP
                    URL = String.Format("otpauth://hotp/{0}?secret={1}&counter={2}", UserName, Session("OTPSecretKey"), HOTPUserCounter.Text)
                Case "2" ' Steam
                    URL = String.Format("otpauth://totp/{0}?secret={1}", UserName, Session("OTPSecretKey"))
            End Select

            OTPBarcode.Text = URL
            ' The QR code uses error-correction level M, byte mode, symbol version 6 and dot size
            ' 5, rendered as SVG/VML.
            OTPBarcode.QRCodeSettings.ErrorCorrectionLevel = Telerik.Web.UI.Barcode.Modes.ErrorCorrectionLevel.M
            OTPBarcode.QRCodeSettings.Mode = Telerik.Web.UI.Barcode.Modes.CodeMode.Byte
            OTPBarcode.QRCodeSettings.Version = 6
            OTPBarcode.OutputType = Telerik.Web.UI.BarcodeOutputType.SVG_VML
            OTPBarcode.QRCodeSettings.DotSize = 5

            ' Only the exact string "True" selects the hidden panel; any other value shows the
            ' secret.
            If Session("Hide2FASecrets") = "True" Then
                OTPHidden.Visible = True
                OTPVisible.Visible = False
            Else
                OTPHidden.Visible = False
                OTPVisible.Visible = True
            End If
        End If

        ' Types 0 and 2 are time based and enable the step and drift boxes; every other type,
        ' including 1, enables the counter and digits boxes instead.
        If OTPType.SelectedValue = "0" Or OTPType.SelectedValue = "2" Then
            TOTPTimeStep.Enabled = True
            TOTPClockDrift.Enabled = True
            HOTPUserCounter.Enabled = False
            HOTPOTPDigits.Enabled = False
        Else
            TOTPTimeStep.Enabled = False
            TOTPClockDrift.Enabled = False
            HOTPUserCounter.Enabled = True
            HOTPOTPDigits.Enabled = True
        End If

        ' 30 is the minimum as Steam enforce the use of 30 seconds
        If OTPType.SelectedValue = "2" Then
            ' This runs after the URI was built, so it changes only the box; the type 2 URI
            ' carries no period.
            TOTPTimeStep.Text = "30"
        End If
    End Sub

    ''' <summary>
    ''' Loads the hardware-key block the same way as SetOTPSettings, with type 0 as a static
    ''' password, 1 as time based and 2 as event based.
    ''' </summary>
    Public Sub SetYubikeySettings()
        YubiType.SelectedValue = Session("YubiType")
        YubiTOTPTimeStep.Text = Session("YubiTOTPTimeStep")
        YubiTOTPClockDrift.Text = Session("YubiTOTPClockDrift")
        YubiHOTPUserCounter.Text = Session("YubiHOTPUserCounter")
        YubiHOTPOTPDigits.Text = Session("YubiHOTPOTPDigits")

        YubiKeyOTPBarcode.Visible = False

        If Session("YubiSecretKey") = "" Then
            YubikeyOTPHidden.Visible = False
            YubikeyOTPVisible.Visible = True
        Else
            YubiSecretKey.Attributes.Add("value", Session("YubiSecretKey").ToString())
            YubiSecretKey.TextMode = TextBoxMode.Password

            Dim UserName As String = "Passwordstate-" & Session("UserID")
            Dim URL As String = ""

            UserName = UserName.Replace("\", "-")

            ' Type 0 has no case here, so a static-password secret leaves URL empty.
            Select Case YubiType.SelectedValue
                Case "1" ' Time Based
                    URL = String.Format("otpauth://totp/{0}?secret={1}&period={2}", UserName, Session("YubiSecretKey"), YubiTOTPTimeStep.Text)
                Case "2" ' Event Based
                    URL = String.Format("otpauth://hotp/{0}?secret={1}&counter={2}", UserName, Session("YubiSecretKey"), YubiHOTPUserCounter.Text)
            End Select

            YubiKeyOTPBarcode.Text = URL
            YubiKeyOTPBarcode.QRCodeSettings.ErrorCorrectionLevel = Telerik.Web.UI.Barcode.Modes.ErrorCorrectionLevel.M
            YubiKeyOTPBarcode.QRCodeSettings.Mode = Telerik.Web.UI.Barcode.Modes.CodeMode.Byte
            YubiKeyOTPBarcode.QRCodeSettings.Version = 6
            YubiKeyOTPBarcode.OutputType = Telerik.Web.UI.BarcodeOutputType.SVG_VML
            YubiKeyOTPBarcode.QRCodeSettings.DotSize = 5


            If Session("Hide2FASecrets") = "True" Then
                YubikeyOTPHidden.Visible = True
                YubikeyOTPVisible.Visible = False
            Else
                YubikeyOTPHidden.Visible = False
                YubikeyOTPVisible.Visible = True
            End If
        End If

        ' Each of the three checks sets all five controls; a type outside 0 to 2 leaves their
        ' enabled states as they were. Key generation is enabled only for type 1.
        If YubiType.SelectedValue = "0" Then
            YubiTOTPTimeStep.Enabled = False
            YubiTOTPClockDrift.Enabled = False
            YubiHOTPUserCounter.Enabled = False
            YubiHOTPOTPDigits.Enabled = False
            GenerateYubiKeyOTPSecretButton.Enabled = False
        End If

        If YubiType.SelectedValue = "1" Then
            YubiTOTPTimeStep.Enabled = True
            YubiTOTPClockDrift.Enabled = True
            YubiHOTPUserCounter.Enabled = False
            YubiHOTPOTPDigits.Enabled = False
            GenerateYubiKeyOTPSecretButton.Enabled = True
        End If

        If YubiType.SelectedValue = "2" Then
            YubiTOTPTimeStep.Enabled = False
            YubiTOTPClockDrift.Enabled = False
            YubiHOTPUserCounter.Enabled = True
            YubiHOTPOTPDigits.Enabled = True
            GenerateYubiKeyOTPSecretButton.Enabled = False
        End If

        ' 30 is the minimum as YubiKey enforce the use of 30 seconds
        If YubiType.SelectedValue = "1" Then
            ' This is applied after the URI was built from the session time step, so it changes
            ' only the box.
            YubiTOTPTimeStep.Text = "30"
        End If
    End Sub

    ''' <summary>
    ''' Treats the authenticator key as absent only when the session entry is Nothing or DBNull; in
    ''' that case the Show and Clear buttons are disabled and the barcode is hidden.
    ''' </summary>
    Public Sub SetGoogleAuthenticatorSettings()
        If Session("GoogleTFSecretKey") Is Nothing OrElse IsDBNull(Session("GoogleTFSecretKey")) Then
            ShowButton.Enabled = False
            ClearButton.Enabled = False
            RadBarcode1.Visible = False

            GoogleOTPHidden.Visible = False
            GoogleOTPVisible.Visible = True
        Else
            Dim UserName As String = "Passwordstate-" & Session("UserID")
            Dim URL As String

            ' The session value is Base32-encoded before it goes into the URI.
            HiddenGoogleSecretKey.Text = TwoFactor.Transcoder.Base32Encode(Session("GoogleTFSecretKey"))

            UserName = UserName.Replace("\", "-")

            URL = String.Format("otpauth://totp/{0}?secret={1}", UserName, HiddenGoogleSecretKey.Text)

            RadBarcode1.Text = URL
            RadBarcode1.QRCodeSettings.ErrorCorrectionLevel = Telerik.Web.UI.Barcode.Modes.ErrorCorrectionLevel.M
            RadBarcode1.QRCodeSettings.Mode = Telerik.Web.UI.Barcode.Modes.CodeMode.Byte
            RadBarcode1.QRCodeSettings.Version = 6
            RadBarcode1.OutputType = Telerik.Web.UI.BarcodeOutputType.SVG_VML
            RadBarcode1.QRCodeSettings.DotSize = 5

            ' Reads the key back out of the URI: "?secret=" is 8 characters, so the substring
            ' starts 8 past the question mark and runs to the end, giving exactly the encoded key
            ' placed there above.
            Dim intStart As Integer = RadBarcode1.Text.IndexOf("?")
            Dim SecretKey As String = RadBarcode1.Text.Substring(intStart + 8, RadBarcode1.Text.Length - intStart - 8)

            ' The display box gets the form returned by MaskPassword, while the hidden field keeps
            ' the full key.
            Me.SecretKey.Text = MaskPassword(SecretKey)
            HiddenGoogleSecretKey.Text = SecretKey

            RadBarcode1.Visible = False
            ' A key already exists at this point, so generating a new one is disabled.
            Me.GenerateButton.Enabled = False

            If Session("Hide2FASecrets") = "True" Then
                GoogleOTPHidden.Visible = True
                GoogleOTPVisible.Visible = False
            Else
                GoogleOTPHidden.Visible = False
                GoogleOTPVisible.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads a colon-separated list of option codes from session and hides the matching items of
    ''' AuthenticationOption; for example, "2:4" hides items 11, 12, 9 and 10.
    ''' </summary>
    Public Sub HideSelectedAuthenticationOptions()
        Dim HideAuthenticationOptions As Object
        Dim Options As String()
        Dim OptionCode As String

        ' An empty session value hides nothing.
        If Session("HideAuthenticationOptions") <> "" Then
            HideAuthenticationOptions = Session("HideAuthenticationOptions")
            Options = HideAuthenticationOptions.Split(New Char() {":"c})

            For j As Integer = 0 To Options.Count - 1
                OptionCode = Options(j)
                ' Most codes map to two item values that differ from the code itself. Each lookup
                ' is checked for Nothing, so an item absent from the list is skipped, and a code
                ' matching no case is ignored.
                Select Case OptionCode
                    Case 0 ' Passwordstate
                        If AuthenticationOption.FindItemByValue("0") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("0").Visible = False
                        End If
                    Case 1 ' Active Directory
                        If AuthenticationOption.FindItemByValue("1") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("1").Visible = False
                        End If
                    Case 2 ' DUO Security
                        If AuthenticationOption.FindItemByValue("11") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("11").Visible = False
                        End If
                        If AuthenticationOption.FindItemByValue("12") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("12").Visible = False
                        End If
                    Case 3 ' SafeNet Authentication Manager
                        If AuthenticationOption.FindItemByValue("13") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("13").Visible = False
                        End If
                        If AuthenticationOption.FindItemByValue("14") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("14").Visible = False
                        End If
                    Case 4 ' Google Authenticator
                        If AuthenticationOption.FindItemByValue("9") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("9").Visible = False
                        End If
                        If AuthenticationOption.FindItemByValue("10") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("10").Visible = False
                        End If
                    Case 5 ' Azure MFA
                        If AuthenticationOption.FindItemByValue("2") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("2").Visible = False
                        End If
                        If AuthenticationOption.FindItemByValue("5") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("5").Visible = False
                        End If
                    Case 6 ' TOTPs
                        If AuthenticationOption.FindItemByValue("17") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("17").Visible = False
                        End If
                        If AuthenticationOption.FindItemByValue("18") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("18").Visible = False
                        End If
                    Case 7 ' YubiKey TOTPs
                        If AuthenticationOption.FindItemByValue("20") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("20").Visible = False
                        End If
                        If AuthenticationOption.FindItemByValue("21") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("21").Visible = False
                        End If
                    Case 8 ' Centrify
                        If AuthenticationOption.FindItemByValue("3") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("3").Visible = False
                        End If
                        If AuthenticationOption.FindItemByValue("6") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("6").Visible = False
                        End If
                    Case 9 ' RADIUS
                        If AuthenticationOption.FindItemByValue("15") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("15").Visible = False
                        End If
                        If AuthenticationOption.FindItemByValue("16") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("16").Visible = False
                        End If
                    Case 10 ' YubiKey Static Password
                        If AuthenticationOption.FindItemByValue("19") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("19").Visible = False
                        End If
                    Case 11 ' OneSpan (VASCO)
                        If AuthenticationOption.FindItemByValue("4") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("4").Visible = False
                        End If
                        If AuthenticationOption.FindItemByValue("7") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("7").Visible = False
                        End If
                    Case 12 ' OneSpan (VASCO) Cloud
                        If AuthenticationOption.FindItemByValue("8") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("8").Visible = False
                        End If
                    Case 13 ' Microsoft Azure AD
                        If AuthenticationOption.FindItemByValue("22") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("22").Visible = False
                        End If
                        If AuthenticationOption.FindItemByValue("23") IsNot Nothing Then
                            AuthenticationOption.FindItemByValue("23").Visible = False
                        End If
                End Select
            Next
        End If
    End Sub

    ''' <summary>
    ''' A menu item value carries two parts separated by '¿': an integer ID first, then a second
    ''' value passed through. Only the "Delete" item acts; it deletes the ignored URL and rebinds
    ''' the grid, which refetches through NeedDataSource.
    ''' </summary>
    Protected Sub RadMenu1_ItemClick(sender As Object, e As Telerik.Web.UI.RadMenuEventArgs)
        Dim Value As String()
        Value = e.Item.Value.Split("¿"c)

        Select Case e.Item.Text
            Case "Delete"
                Passwordstate.BrowserExtension.DeleteIgnoredURL(CInt(Value(0)), Value(1))
                RadGrid1.Rebind()
        End Select
    End Sub

    ''' <summary>
    ''' Supplies the grid with the current user's ignored URLs each time it binds or Rebind is
    ''' called.
    ''' </summary>
    Protected Sub RadGrid1_NeedDataSource(sender As Object, e As Telerik.Web.UI.GridNeedDataSourceEventArgs) Handles RadGrid1.NeedDataSource
        RadGrid1.DataSource = Passwordstate.BrowserExtension.QueryIgnoredURLs(Session("UserID"))
    End Sub

    ''' <summary>
    ''' Blank input is ignored; after an add, the box is cleared and the grid is rebound to show the
    ''' new entry.
    ''' </summary>
    Protected Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click
        If Me.URL.Text <> "" Then
            Passwordstate.BrowserExtension.AddIgnoredURL(Me.URL.Text, Session("UserID"), "0", "False")
            Me.URL.Text = ""
            RadGrid1.Rebind()
        End If
    End Sub

    ''' <summary>
    ''' The checks apply only while the password-reset panel is visible. Both checks run even when
    ''' the first fails, so two alerts can be raised, and nothing is saved unless both pass.
    ''' </summary>
    Protected Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Dim [Continue] As Boolean = True

        If FormsPasswordReset.Visible Then
            If Me.Password.Text <> Me.ConfirmPassword.Text Then
                [Continue] = False
                RadAjaxManager1.Alert("The Password and Confirm Password fields do not match. Please try again.")
            End If

            If FormsPasswordComplianceCheck() = False Then
                [Continue] = False
                RadAjaxManager1.Alert("The Password you specified does not meet the criteria of the specified Password Strength Policy. Please use a stronger password.")
            End If
        End If

        If [Continue] Then
            ' False reaches the client-side PreferencesSaved call as 'False', whereas Save and
            ' Close passes True.
            SavePreferences(False)
        End If
    End Sub

    ''' <summary>
    ''' Returns True when compliance is not mandatory or no new password is given. Otherwise a
    ''' score equal to the threshold passes: with a threshold of 70, a score of 70 passes and 69
    ''' fails.
    ''' </summary>
    Function FormsPasswordComplianceCheck() As Boolean
        Dim PwdStrengthResults As Integer
        Dim PasswordStrengthCompliance As Integer
        Dim Compliant As Boolean = True
        PwdStrengthResults = 0
        PasswordStrengthCompliance = 0

        ' The check applies only when the session flag's string form is "True"; the score is
        ' computed from the strength-policy settings held in session.
        If Session("ComplianceMandatory").ToString = "True" And Me.Password.Text <> "" Then
            PwdStrengthResults = Passwordstate.Password.getPasswordStrength(Me.Password.Text, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))
            PasswordStrengthCompliance = Session("PasswordStrengthCompliance")

            If PwdStrengthResults < PasswordStrengthCompliance Then
                Compliant = False
            End If
        End If

        Return Compliant
    End Function

    Protected Sub SaveCloseButton_Click(sender As Object, e As EventArgs) Handles SaveCloseButton.Click
        Dim [Continue] As Boolean = True

        ' Save and Close checks the new password as Save does.
        If FormsPasswordReset.Visible Then
            If Me.Password.Text <> Me.ConfirmPassword.Text Then
                [Continue] = False
                RadAjaxManager1.Alert("The Password and Confirm Password fields do not match. Please try again.")
            End If

            If FormsPasswordComplianceCheck() = False Then
                [Continue] = False
                RadAjaxManager1.Alert("The Password you specified does not meet the criteria of the specified Password Strength Policy. Please use a stronger password.")
            End If
        End If

        If [Continue] Then
            ' Passing True here is the only difference from SaveButton_Click.
            SavePreferences(True)
        End If
    End Sub

    ''' <summary>
    ''' Writes, in order, the scramble pad PIN, the search-stickiness reset, any new password, the
    ''' 2FA secrets, and finally the preferences record and a client script. Nothing is written if
    ''' ValidateScrambleDetails returns False.
    ''' </summary>
    Public Sub SavePreferences(ByVal Redirect As Boolean)
        Dim BasePaletteHex As String = ""
        Dim BackgroundPaletteHex As String = ""
        Dim PreferencesSaved As String
        Dim HomePasswordListID As String
        Dim SavedSuccessfully As Boolean

        ' Custom colours are read only for the "MyOwn" theme; any other theme passes empty strings
        ' for both palettes.
        If ChooseColorTheme.SelectedValue = "MyOwn" Then
            BasePaletteHex = ColorTranslator.ToHtml(BasePalettePreview.SelectedColor)
            BackgroundPaletteHex = ColorTranslator.ToHtml(BackgroundPalettePreview.SelectedColor)
        End If

        If ValidateScrambleDetails() Then
            ' An empty box passes an empty PIN, which clears it.
            If ScramblePadPin.Text = "" Then
                Passwordstate.Authenticate.UpdateScramblePadPin("", Session("UserID"))
            Else
                Passwordstate.Authenticate.UpdateScramblePadPin(ScramblePadPin.Text, Session("UserID"))
            End If

            ' Turning stickiness off also clears the stored search term at once.
            If EnableSearchStickiness.SelectedValue = "False" Then
                Session("RadFilter_SearchTerm") = ""
            End If

            ' The home list ID is taken from session rather than from a form control.
            HomePasswordListID = Session("HP_PasswordListID")
            SavedSuccessfully = True

            If System.Web.HttpContext.Current.Session("FormsBasedAuthentication") = True And Password.Text <> "" Then
                SavedSuccessfully = SaveFormsPassword()

                If SavedSuccessfully = False Then
                    RadAjaxManager1.Alert("The Password could not be reset as this Password has been used previously.")
                End If
            ElseIf Session("UserID").ToString.Contains("\") = False And Me.Password.Text <> "" Then
                SavedSuccessfully = SaveFormsPassword()

                If SavedSuccessfully = False Then
                    RadAjaxManager1.Alert("The Password could not be reset as this Password has been used previously.")
                End If
            End If

            ' With the password result, this decides whether the preferences are written and the
            ' client script runs.
            SavedSuccessfully = Save2FASecrets() And SavedSuccessfully

            ' Save2FASecrets runs before this test whatever the password outcome, because VB's And
            ' evaluates both operands, so 2FA secrets may already be stored when the preferences
            ' are not written.
            If SavedSuccessfully = True Then
                Passwordstate.User.UpdateUserPreferences(HomePasswordListID, RadioButtonList1.SelectedItem.Value, AutoGenerateRadio.SelectedValue, LocaleComboBox.SelectedValue,
                                                         ShowActionsToolbar.SelectedValue, DefaultPasswordListTemplate.SelectedValue, EnableSearchStickiness.SelectedValue, AuthenticationOption.SelectedValue, _
                                                         SeparatePassword.Text, MobileHomePage.SelectedValue, MobileMaxRecords.Text, MobileAccessPin.Text, SecurIDUserID.Text, _
                                                         TempPinCodeEmailAddress.Text, SortPasswordListGrids.SelectedValue, SortHomeFolderGrids.SelectedValue, DefaultPasswordListTemplatePermissions.SelectedValue, AuthAnvilUsername.Text, BasePaletteHex, BackgroundPaletteHex, DuoUsername.Text, BEAutoLogoutAfterClose.SelectedValue,
                                                         BEAutoLogoutIdle.Text, SafeNetUserName.Text, CollapseTree.SelectedValue, HideNodes.SelectedValue, RADIUSUserName.Text,
                                                         NavTreeNodeLimit.Text, HostsNavTreeNodeLimit.Text, PasswordsLoadOnDemand.SelectedValue, HostsLoadOnDemand.SelectedValue, DefaultRSL.SelectedValue, RDPKeyboard.SelectedValue)
                ' Save2FASecrets has already written this session key, and it is removed only
                ' after a successful save.
                Session.Remove("GoogleTFSecretKey")

                ' Redirect is joined in as text, so Save and Close produces
                ' "PreferencesSaved('True');".
                PreferencesSaved = "PreferencesSaved(" & "'" & Redirect & "'" & ");"
                ScriptManager.RegisterStartupScript(Me, Me.GetType(), "RunJavascript", PreferencesSaved, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves each 2FA block whose visible panel is showing, and returns True only if neither the
    ''' OTP secret nor the hardware-key secret was refused; the authenticator key never affects the
    ''' result.
    ''' </summary>
    Function Save2FASecrets() As Boolean
        Dim SavedSuccessfully As Boolean = True
        Dim HasSavedOTPSuccessfully As Boolean
        Dim HasSavedYubiSuccessfully As Boolean = True
        Dim SecretToBeSaved As String = ""

        HasSavedOTPSuccessfully = True

        ' OTP
        If OTPVisible.Visible Then
            ' A non-empty secret that IsHex accepts is refused with an alert, and no OTP settings
            ' are stored; an empty secret is saved as given.
            If OTPSecretKey.Text <> "" And Passwordstate.Common.IsHex(OTPSecretKey.Text) Then
                HasSavedOTPSuccessfully = False
                RadAjaxManager1.Alert("Your One-Time Password Secret Key appears to be specified in hexidecimal notation, whereas it must be specified as a Base32 string. Please check this on the 'Authentication Options' tab before proceeding.")
            Else
                Passwordstate.User.UpdateUsersOTPSettings(Session("UserID"), OTPType.SelectedValue, TOTPTimeStep.Text, HOTPUserCounter.Text, TOTPClockDrift.Text, HOTPOTPDigits.Text, OTPSecretKey.Text)
            End If
        End If

        ' Yubikey
        If YubikeyOTPVisible.Visible Then
            ' A static password is cut to its first 12 characters, so a 16-character entry stores
            ' only the first 12.
            If YubiType.SelectedValue = "0" Then ' Yubikey static password
                If YubiSecretKey.Text.Length > 12 Then
                    SecretToBeSaved = Left(YubiSecretKey.Text, 12)
                Else
                    SecretToBeSaved = YubiSecretKey.Text
                End If
            End If

            ' For the time-based type, a hex secret is refused. For the event-based type below,
            ' spaces are removed first and a hex value is converted to Base32 rather than refused.
            If YubiType.SelectedValue = "1" Then ' Yubikey TOTP
                If Passwordstate.Common.IsHex(YubiSecretKey.Text) = True Then
                    HasSavedYubiSuccessfully = False
                    RadAjaxManager1.Alert("Your YubiKey TOTP Secret Key appears to be specified in hexidecimal notation, whereas it must be specified as a Base32 string. Please check this on the 'Authentication Options' tab before proceeding.")
                Else
                    SecretToBeSaved = YubiSecretKey.Text
                End If
            End If

            If YubiType.SelectedValue = "2" Then ' Yubikey HOTP
                If Passwordstate.Common.IsHex(YubiSecretKey.Text.Replace(" ", "")) Then
                    SecretToBeSaved = Passwordstate.Crypto.HexStringToBase32String(YubiSecretKey.Text.Replace(" ", ""))
                Else
                    SecretToBeSaved = YubiSecretKey.Text.Replace(" ", "")
                End If
            End If

            ' A type outside 0 to 2 stores an empty secret, since SecretToBeSaved starts as an
            ' empty string.
            If HasSavedYubiSuccessfully = True Then
                Passwordstate.User.UpdateUsersYubiKeyOTPSettings(Session("UserID"), YubiType.SelectedValue, YubiTOTPTimeStep.Text, YubiHOTPUserCounter.Text, YubiTOTPClockDrift.Text, YubiHOTPOTPDigits.Text, SecretToBeSaved)
            End If
        End If

        ' Google Authentictor
        If GoogleOTPVisible.Visible Then
            ' Save/Update the Users google secret key for the Google Authenticator authentication option
            Passwordstate.User.UpdateGoogleSecretKey(Session("UserID"), Session("GoogleTFSecretKey"))
        End If

        If HasSavedOTPSuccessfully And HasSavedYubiSuccessfully Then
            SavedSuccessfully = True
        Else
            SavedSuccessfully = False
        End If

        Return SavedSuccessfully
    End Function

End Class
