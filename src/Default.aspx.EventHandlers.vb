' Code-behind handlers and helpers for a user preferences page. It changes a forms password after
' checking the password history, using strength-policy values that QueryPasswordStrengthPolicy
' must first copy into session. It also fills the locale and password-list-template combos. It
' generates TOTP, HOTP and YubiKey secrets with matching otpauth QR codes, and toggles their
' visibility, clears them and enables dependent fields. State is shared through session keys and
' through hidden or masked text boxes that keep secrets across postbacks.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports System.Web.UI.HtmlControls
Imports System.Web
Imports System.Data
Imports System.Data.SqlClient
Imports System.Text
Imports Telerik.Web.UI
Imports System.Drawing
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography

Partial Class preferences_default
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Returns True after saving the new password, or False without saving when Password.Text
    ''' matches any entry in the stored history.
    ''' </summary>
    Public Function SaveFormsPassword() As Boolean
        Dim _PasswordHistory As String
        Dim _ReturnValue As Boolean = True

        ' The strength score reads its policy from session, so QueryPasswordStrengthPolicy must
        ' have run earlier in the session, or these arguments are Nothing.
        Dim _CurrentPasswordStrengthValue As Integer = Passwordstate.Password.getPasswordStrength(Password.Text, Session("CalculationWeightings"), Session("PreferredPasswordLength"), Session("MinimumLowerCaseCharacters"), Session("MinimumNumericCharacters"), Session("MinimumSymbolCharacters"), Session("MinimumUpperCaseCharacters"), Session("RequiresUpperAndLowerCase"))

        Dim _FormsPasswordUsed As Boolean = False
        _PasswordHistory = Passwordstate.User.QueryFormsPasswordHistory(Session("UserID"))

        ' The history is one string split on the ¿ character; for example "a¿b¿c" gives the three
        ' entries a, b and c, each compared whole against the new password.
        Dim _Array() As String = _PasswordHistory.Split("¿")
        For Each _PasswordItem As String In _Array
            ' The flag turns True when the new password matches any earlier one: it was used
            ' before and must be refused.
            If _PasswordItem = Password.Text Then
                _FormsPasswordUsed = True
            End If
        Next

        ' is the password unique??
        If _FormsPasswordUsed = False Then
            ' The unsplit history string is handed on together with the computed strength score.
            Passwordstate.User.ResetUserPassword(Password.Text, _PasswordHistory, _CurrentPasswordStrengthValue)
            _ReturnValue = True
        Else
            ' Nothing is written in this branch; the caller decides how to report the refusal.
            _ReturnValue = False
        End If

        SaveFormsPassword = _ReturnValue
    End Function

    ''' <summary>
    ''' Loads one strength policy into session, where SaveFormsPassword reads it, and into the
    ''' PasswordStrength control, which rates the password as it is typed.
    ''' </summary>
    Public Sub QueryPasswordStrengthPolicy(ByVal PasswordStrengthPolicyID As Integer)
        Dim _dt As DataTable

        Dim _Array(0) As String
        ' The integer ID is converted to its text form to fit the String array the query takes.
        _Array(0) = PasswordStrengthPolicyID
        _dt = Passwordstate.PasswordStrengthPolicy.QueryPasswordStrengthPolicy(_Array)

        If _dt.Rows.Count = 0 Then
            HttpContext.Current.Session("FunctionCall") = "Page = " & Page.Request.Url.AbsolutePath & ", Method = " & System.Reflection.MethodInfo.GetCurrentMethod.Name
            ' Passing False does not end the response, so the method goes on: the loop below is
            ' skipped and the control is loaded from whatever session already holds.
            Response.Redirect("/error/recordnotfound.aspx", False)
        End If

        ' The query should give one row; if it gives several, each overwrites the session values
        ' and the last row wins.
        For Each _dr As DataRow In _dt.Rows
            Session("CalculationWeightings") = _dr.Item("CalculationWeightings")
            Session("MinimumLowerCaseCharacters") = _dr.Item("MinimumLowerCaseCharacters")
            Session("MinimumNumericCharacters") = _dr.Item("MinimumNumericCharacters")
            Session("MinimumSymbolCharacters") = _dr.Item("MinimumSymbolCharacters")
            Session("MinimumUpperCaseCharacters") = _dr.Item("MinimumUpperCaseCharacters")
            Session("PreferredPasswordLength") = _dr.Item("PreferredPasswordLength")
            Session("RequiresUpperAndLowerCase") = _dr.Item("RequiresUpperAndLowerCase")

            Session("PasswordStrengthCompliance") = _dr.Item("PasswordStrengthCompliance")
            ' Unlike the other values, this one is stored as its text form rather than the raw
            ' column value.
            Session("ComplianceMandatory") = _dr.Item("ComplianceMandatory").ToString()
        Next

        ' These assignments read back from session, not from the row, so they also run when no row
        ' was found.
        PasswordStrength.CalculationWeightings = Session("CalculationWeightings")
        PasswordStrength.MinimumLowerCaseCharacters = Session("MinimumLowerCaseCharacters")
        PasswordStrength.MinimumNumericCharacters = Session("MinimumNumericCharacters")
        PasswordStrength.MinimumSymbolCharacters = Session("MinimumSymbolCharacters")
        PasswordStrength.MinimumUpperCaseCharacters = Session("MinimumUpperCaseCharacters")
        PasswordStrength.PreferredPasswordLength = Session("PreferredPasswordLength")
        PasswordStrength.RequiresUpperAndLowerCaseCharacters = Session("RequiresUpperAndLowerCase")

        _dt.Dispose()
    End Sub

    Protected Sub GeneratePinButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GeneratePinButton.Click
        ' The same session value fills both numeric arguments; this call differs from the mobile
        ' PIN call below only in the session key it reads and the text box it fills.
        ScramblePadPin.Text = Passwordstate.RandomPassword.Generate(True, False, Session("ScramblePadMinPinLength"), Session("ScramblePadMinPinLength"), False, False, True, False, False, False, "", False, "", 0, 0, "P", "D", 0, "", False, "")
    End Sub

    Protected Sub GenerateMobilePinButton_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles GenerateMobilePinButton.Click
        MobileAccessPin.Text = Passwordstate.RandomPassword.Generate(True, False, Session("MobileAccessPinCodeLength"), Session("MobileAccessPinCodeLength"), False, False, True, False, False, False, "", False, "", 0, 0, "P", "D", 0, "", False, "")
    End Sub

    ''' <summary>
    ''' Lists the machine's specific cultures, each shown with its short date pattern, under two
    ''' fixed entries at the top.
    ''' </summary>
    Public Sub PopulateLocaleCombobox()
        Dim counter As Integer = 0
        Dim cinfo As CultureInfo()

        cinfo = CultureInfo.GetCultures(CultureTypes.SpecificCultures Or CultureTypes.InstalledWin32Cultures)
        For Each cult As CultureInfo In cinfo
            Dim item As New RadComboBoxItem()
            ' For example, an English (United States) entry reads "English (United States) -
            ' M/d/yyyy", with value "en-US".
            item.Text = cult.DisplayName & " - " & cult.DateTimeFormat.ShortDatePattern
            item.Value = cult.Name
            LocaleComboBox.Items.Insert(counter, item)
            counter += 1
        Next
        ' Sorting happens before the two fixed entries are inserted, so those stay at positions 0
        ' and 1 instead of being sorted among the cultures.
        LocaleComboBox.Items.Sort()

        Dim item1 As New RadComboBoxItem()
        item1.Text = "Use System Wide Locale Setting"
        ' The empty value marks the choice to use the system-wide setting instead of a culture
        ' name.
        item1.Value = ""
        LocaleComboBox.Items.Insert(0, item1)

        Dim item2 As New RadComboBoxItem()
        item2.Text = ""
        item2.IsSeparator = True
        item2.BackColor = Color.FromArgb(134, 146, 158)
        LocaleComboBox.Items.Insert(1, item2)

    End Sub

    ''' <summary>
    ''' Fills both template combos from the same query result, one item per row in each list.
    ''' </summary>
    Public Sub Populate_PasswordListTemplates_Combo()
        Dim _rcbItem1 As RadComboBoxItem
        Dim _rcbItem2 As RadComboBoxItem
        Dim _dt As DataTable
        Dim counter As Integer

        Dim _Array(0) As String
        ' A single empty-string element is the argument used to request all templates.
        _Array(0) = ""
        _dt = Passwordstate.PasswordListTemplate.QueryAllPasswordListTemplates(_Array)

        ' Insertion starts at index 2, so each list must already hold at least two items; the
        ' first row goes to index 2, the next to 3, and so on.
        counter = 2

        For Each _dr As DataRow In _dt.Rows

            _rcbItem1 = New RadComboBoxItem
            _rcbItem1.Text = _dr.Item("PasswordList")
            _rcbItem1.Value = _dr.Item("PasswordListTemplateID")
            _rcbItem1.ToolTip = _dr.Item("Description")

            ' Each list gets its own item object instead of sharing one between the two controls.
            _rcbItem2 = New RadComboBoxItem
            _rcbItem2.Text = _dr.Item("PasswordList")
            _rcbItem2.Value = _dr.Item("PasswordListTemplateID")
            _rcbItem2.ToolTip = _dr.Item("Description")

            ' A blank image name falls back to an app-relative bullet icon; any other name becomes
            ' a root-relative path under /images/LookupImages/.
            If _dr.Item("ImageFileName").ToString() = "" Then
                _rcbItem1.ImageUrl = "~/images/bullet_key.png"
                _rcbItem2.ImageUrl = "~/images/bullet_key.png"
            Else
                _rcbItem1.ImageUrl = "/images/LookupImages/" & _dr.Item("ImageFileName").ToString()
                _rcbItem2.ImageUrl = "/images/LookupImages/" & _dr.Item("ImageFileName").ToString()
            End If

            DefaultPasswordListTemplate.Items.Insert(counter, _rcbItem1)
            DefaultPasswordListTemplatePermissions.Items.Insert(counter, _rcbItem2)

            counter = counter + 1
        Next

        ' Sorting runs after all rows are inserted, so row order from the query does not matter.
        DefaultPasswordListTemplate.DataBind()
        DefaultPasswordListTemplate.SortItems()

        DefaultPasswordListTemplatePermissions.DataBind()
        DefaultPasswordListTemplatePermissions.SortItems()
    End Sub

    ''' <summary>
    ''' Checks the ScramblePad PIN only for authentication options 4 and 7, and shows any failure in
    ''' an AJAX alert.
    ''' </summary>
    Public Function ValidateScrambleDetails() As Boolean
        Dim _ReturnValue As Boolean = True
        Dim _ErrorMessage As String = ""

        If AuthenticationOption.SelectedValue = 4 Or AuthenticationOption.SelectedValue = 7 Then
            ' This calls the class's own IsNumeric, not the VB runtime one. Only digits pass.
            If IsNumeric(ScramblePadPin.Text) = False Then
                _ReturnValue = False
                _ErrorMessage = "Please enter a valid number for the ScramblePad Pin Number." + "\n"
            End If

            ' Each failing check replaces the message instead of appending to it, so a PIN that
            ' fails both checks reports only the length problem.
            If ScramblePadPin.Text.Length < Session("ScramblePadMinPinLength") Then
                _ReturnValue = False
                _ErrorMessage = "Please ensure the ScramblePad Pin Number is of the required length." + "\n"
            End If
        End If

        ' When forms authentication is on, any earlier failure is discarded: no alert is shown and
        ' True is returned.
        If HttpContext.Current.Session("FormsBasedAuthentication") = True Then
            _ErrorMessage = ""
            _ReturnValue = True
        End If

        If _ErrorMessage <> "" Then
            RadAjaxManager1.Alert(_ErrorMessage)
        End If

        Return _ReturnValue
    End Function

    ''' <summary>
    ''' Accepts digits only, at least one. For example, "42" and "007" pass, while "", "-7", "4-2"
    ''' and "1.5" fail.
    ''' </summary>
    Public Shared Function IsNumeric(strVal As String) As Boolean
        Dim _regexNonNumeric As New System.Text.RegularExpressions.Regex("[^0-9]")
        Dim _regexNumeric As New System.Text.RegularExpressions.Regex("^[0-9]+$")

        Dim _MatchNumeric As Boolean
        ' For "42" followed by a newline, the anchored pattern still matches, because $ also
        ' matches before a final newline, but [^0-9] finds the newline and rejects it; the empty
        ' string fails the anchored pattern.
        If _regexNonNumeric.IsMatch(strVal) = True OrElse _
        _regexNumeric.IsMatch(strVal) = False Then
            _MatchNumeric = False
        Else
            _MatchNumeric = True
        End If

        Return _MatchNumeric
    End Function

    ''' <summary>
    ''' Builds a new authenticator secret, puts it in session, and shows it as Base32 text and as an
    ''' otpauth QR code.
    ''' </summary>
    Protected Sub GenerateButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GenerateButton.Click
        Dim _TwoFactor As New TwoFactor.GoogleTOTP
        Dim _Value As String

        '' Generate a random google secret key which is 10 characters long and Google compliant
        Session("GoogleTFSecretKey") = _TwoFactor.GenerateEncryptedGoogleTFSecretKey()

        ' The hidden box keeps the Base32 form so ShowButton_Click can restore or mask it on later
        ' postbacks.
        HiddenGoogleSecretKey.Text = TwoFactor.Transcoder.Base32Encode(Session("GoogleTFSecretKey"))
        Dim username As String = "Passwordstate-" & Session("UserID")
        username = username.Replace("\", "-")

        ' The label and secret are joined as they are, with no URL encoding.
        _Value = "otpauth://totp/" & username & "?secret=" & HiddenGoogleSecretKey.Text & "&issuer=Passwordstate"

        RadBarcode1.Text = _Value
        RadBarcode1.QRCodeSettings.ErrorCorrectionLevel = Telerik.Web.UI.Barcode.Modes.ErrorCorrectionLevel.M
        RadBarcode1.QRCodeSettings.Mode = Telerik.Web.UI.Barcode.Modes.CodeMode.Byte
        RadBarcode1.QRCodeSettings.Version = 6 '' this look the best of all versions
        RadBarcode1.OutputType = BarcodeOutputType.SVG_VML
        RadBarcode1.QRCodeSettings.DotSize = 5

        SecretKey.Text = HiddenGoogleSecretKey.Text

        ' Generate stays disabled until Clear runs, so a secret is not replaced by accident while
        ' it is on screen.
        ShowButton.Enabled = False
        ClearButton.Enabled = True
        GenerateButton.Enabled = False
        RadBarcode1.Visible = True
    End Sub

    ''' <summary>
    ''' Drops the session secret and returns the buttons to their starting state.
    ''' HiddenGoogleSecretKey keeps its text.
    ''' </summary>
    Protected Sub ClearButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearButton.Click
        SecretKey.Text = ""
        Session.Remove("GoogleTFSecretKey")

        ShowButton.Enabled = False
        ClearButton.Enabled = False
        GenerateButton.Enabled = True
        RadBarcode1.Visible = False
    End Sub

    Private Sub ClearButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearButton2.Click
        SecretKey.Text = ""
        Session.Remove("GoogleTFSecretKey")

        ShowButton.Enabled = False
        ClearButton.Enabled = False
        GenerateButton.Enabled = True
        RadBarcode1.Visible = False

        ' Same reset as ClearButton_Click, and also swaps back to the panel used before a secret
        ' was set.
        GoogleOTPHidden.Visible = False
        GoogleOTPVisible.Visible = True
    End Sub

    ''' <summary>
    ''' Returns one asterisk per character, so "abc" gives "***" and "" gives ""; a Nothing argument
    ''' throws when Length is read.
    ''' </summary>
    Protected Function MaskPassword(ByVal strPassword As String) As String
        Dim _Length As Integer = strPassword.Length
        Dim i As Integer = 0
        Dim NewPassword As String = ""

        For i = 1 To _Length
            NewPassword += "*"
        Next

        MaskPassword = NewPassword
    End Function

    Protected Sub BaseColorPalette_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles BaseColorPalette.SelectedIndexChanged
        ' Enum.Parse throws if the selected value is not a ColorPreset member name, so the combo
        ' values must match those names exactly.
        BasePalettePreview.Preset = DirectCast(System.Enum.Parse(GetType(ColorPreset), BaseColorPalette.SelectedValue), ColorPreset)
    End Sub

    Protected Sub BackgroundColorPalette_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles BackgroundColorPalette.SelectedIndexChanged
        BackgroundPalettePreview.Preset = DirectCast(System.Enum.Parse(GetType(ColorPreset), BackgroundColorPalette.SelectedValue), ColorPreset)
    End Sub

    Protected Sub ChooseColorTheme_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ChooseColorTheme.SelectedIndexChanged
        ' Only the "MyOwn" theme allows custom palettes. Any other choice locks them and resets
        ' both previews to white.
        If ChooseColorTheme.SelectedValue = "MyOwn" Then
            BaseColorPalette.Enabled = True
            BasePalettePreview.Enabled = True
            BackgroundColorPalette.Enabled = True
            BackgroundPalettePreview.Enabled = True
        Else
            BaseColorPalette.Enabled = False
            BasePalettePreview.Enabled = False
            BackgroundColorPalette.Enabled = False
            BackgroundPalettePreview.Enabled = False
            BasePalettePreview.SelectedColor = ColorTranslator.FromHtml("#ffffff")
            BackgroundPalettePreview.SelectedColor = ColorTranslator.FromHtml("#ffffff")
        End If
    End Sub

    ''' <summary>
    ''' Creates an OTP secret for the chosen type, shows it unmasked, and renders the matching
    ''' otpauth QR code.
    ''' </summary>
    Private Sub GenerateOTPSecretButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GenerateOTPSecretButton.Click
        OTPSecretKey.TextMode = TextBoxMode.SingleLine
        ShowOTPSecretButton.Text = "Hide"

        Dim psw As String = ""
        If OTPType.SelectedValue = "2" Then
            ' Type 2 asks for 16 characters where the other types ask for 32; the remaining
            ' arguments are identical.
            psw = Passwordstate.RandomPassword.Generate(True, False, 16, 16, False, True, True, False, False, False, "", False, "", 1, 8, "P", "D", 0, "0189", False, "")
        Else
            psw = Passwordstate.RandomPassword.Generate(True, False, 32, 32, False, True, True, False, False, False, "", False, "", 1, 8, "P", "D", 0, "0189", False, "")
        End If

        OTPSecretKey.Text = psw
        ' A TextBox in password mode does not render its Text, so the secret is also copied into
        ' the value attribute to survive a later switch to masked mode.
        OTPSecretKey.Attributes.Add("value", psw)

        Dim username As String = "Passwordstate-" & Session("UserID")
        username = username.Replace("\", "-")
        Dim _Value As String = ""

        ' Type 0 is TOTP with the period from TOTPTimeStep, type 1 is HOTP, and type 2 is TOTP
        ' with no period field; any other value leaves the URI empty, but the barcode is still
        ' shown.
        Select Case OTPType.SelectedValue
            Case "0"
                _Value = "otpauth://totp/" & username & "?secret=" & OTPSecretKey.Text & "&period=" & TOTPTimeStep.Text
            Case "1"
                ' The HOTP URI carries the counter field. The digits field is not included.
                _Value = "otpauth://hotp/" & username & "?secret=" & OTPSecretKey.Text & "&counter=" & HOTPUserCounter.Text
            Case "2"
                ' With no period field, authenticator apps fall back to 30 seconds, which matches
                ' the value OTPType_SelectedIndexChanged forces for this type.
                _Value = "otpauth://totp/" & username & "?secret=" & OTPSecretKey.Text
        End Select

        OTPBarcode.Text = _Value
        OTPBarcode.QRCodeSettings.ErrorCorrectionLevel = Telerik.Web.UI.Barcode.Modes.ErrorCorrectionLevel.M
        OTPBarcode.QRCodeSettings.Mode = Telerik.Web.UI.Barcode.Modes.CodeMode.Byte
        OTPBarcode.QRCodeSettings.Version = 6 '' this look the best of all versions
        OTPBarcode.OutputType = BarcodeOutputType.SVG_VML
        OTPBarcode.QRCodeSettings.DotSize = 5
        OTPBarcode.Visible = True
    End Sub

    ''' <summary>
    ''' Works like the OTP generator but always uses 32 characters and a TOTP URI whose period is
    ''' taken from YubiTOTPTimeStep.
    ''' </summary>
    Private Sub GenerateYubiKeyOTPSecretButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GenerateYubiKeyOTPSecretButton.Click
        YubiSecretKey.TextMode = TextBoxMode.SingleLine
        ShowYubiKeySecretButton.Text = "Hide"

        Dim psw As String = ""
        psw = Passwordstate.RandomPassword.Generate(True, False, 32, 32, False, True, True, False, False, False, "", False, "", 1, 8, "P", "D", 0, "0189", False, "")

        YubiSecretKey.Text = psw
        YubiSecretKey.Attributes.Add("value", psw)

        Dim username As String = "Passwordstate-" & Session("UserID")
        username = username.Replace("\", "-")
        Dim _Value As String = ""
        _Value = "otpauth://totp/" & username & "?secret=" & YubiSecretKey.Text & "&period=" & YubiTOTPTimeStep.Text

        YubiKeyOTPBarcode.Text = _Value
        YubiKeyOTPBarcode.QRCodeSettings.ErrorCorrectionLevel = Telerik.Web.UI.Barcode.Modes.ErrorCorrectionLevel.M
        YubiKeyOTPBarcode.QRCodeSettings.Mode = Telerik.Web.UI.Barcode.Modes.CodeMode.Byte
        YubiKeyOTPBarcode.QRCodeSettings.Version = 6 '' this look the best of all versions
        YubiKeyOTPBarcode.OutputType = BarcodeOutputType.SVG_VML
        YubiKeyOTPBarcode.QRCodeSettings.DotSize = 5
        YubiKeyOTPBarcode.Visible = True
    End Sub

    ''' <summary>
    ''' Types 0 and 2 enable the time-based fields, and every other value enables the counter fields
    ''' instead.
    ''' </summary>
    Private Sub OTPType_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles OTPType.SelectedIndexChanged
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

        ' Type 2 pins the step to 30 to match the period-less URI built for it.
        If OTPType.SelectedValue = "2" Then
            TOTPTimeStep.Text = "30"
        End If

    End Sub

    Private Sub ClearOTPSecretButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearOTPSecretButton.Click
        OTPSecretKey.Text = ""
        ' The value attribute is blanked too, or the old secret would still render once the box is
        ' back in password mode.
        OTPSecretKey.Attributes.Add("value", "")
        OTPSecretKey.TextMode = TextBoxMode.SingleLine

        OTPBarcode.Visible = False
        OTPBarcode.Text = ""
    End Sub

    ''' <summary>
    ''' Same reset as ClearOTPSecretButton_Click, and also swaps back to the panel used before a
    ''' secret was set.
    ''' </summary>
    Private Sub ClearOTPSecretButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearOTPSecretButton2.Click
        OTPSecretKey.Text = ""
        OTPSecretKey.Attributes.Add("value", "")
        OTPSecretKey.TextMode = TextBoxMode.SingleLine

        OTPBarcode.Visible = False
        OTPBarcode.Text = ""

        OTPHidden.Visible = False
        OTPVisible.Visible = True
    End Sub

    ''' <summary>
    ''' Clears the YubiKey secret and its QR code, resetting the value attribute for the same reason
    ''' as the OTP clear handlers.
    ''' </summary>
    Private Sub ClearYubiKeyOTPSecretButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearYubiKeyOTPSecretButton.Click
        YubiSecretKey.Text = ""
        YubiSecretKey.Attributes.Add("value", "")
        YubiSecretKey.TextMode = TextBoxMode.SingleLine

        YubiKeyOTPBarcode.Visible = False
        YubiKeyOTPBarcode.Text = ""
    End Sub

    ''' <summary>
    ''' Same reset as ClearYubiKeyOTPSecretButton_Click, and also swaps back to the panel used
    ''' before a secret was set.
    ''' </summary>
    Private Sub ClearYubiKeyOTPSecretButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearYubiKeyOTPSecretButton2.Click
        YubiSecretKey.Text = ""
        YubiSecretKey.Attributes.Add("value", "")
        YubiSecretKey.TextMode = TextBoxMode.SingleLine

        YubiKeyOTPBarcode.Visible = False
        YubiKeyOTPBarcode.Text = ""

        YubikeyOTPHidden.Visible = False
        YubikeyOTPVisible.Visible = True
    End Sub

    ''' <summary>
    ''' Toggles on the button's own caption, always reading from the hidden Base32 copy so masking
    ''' never loses the secret.
    ''' </summary>
    Protected Sub ShowButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowButton.Click
        If ShowButton.Text = "Show" Then
            SecretKey.Text = HiddenGoogleSecretKey.Text
            RadBarcode1.Visible = True
            ShowButton.Text = "Hide"
        Else
            SecretKey.Text = MaskPassword(HiddenGoogleSecretKey.Text)
            RadBarcode1.Visible = False
            ShowButton.Text = "Show"
        End If
    End Sub

    ''' <summary>
    ''' The box's current TextMode serves as the toggle state. The value attribute is rewritten on
    ''' both branches so the secret still renders in password mode.
    ''' </summary>
    Private Sub ShowOTPSecretButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowOTPSecretButton.Click
        If OTPSecretKey.TextMode = TextBoxMode.SingleLine Then
            OTPSecretKey.TextMode = TextBoxMode.Password
            OTPSecretKey.Attributes.Add("value", OTPSecretKey.Text)
            ShowOTPSecretButton.Text = "Show"
            OTPBarcode.Visible = False
        Else
            OTPSecretKey.TextMode = TextBoxMode.SingleLine
            OTPSecretKey.Attributes.Add("value", OTPSecretKey.Text)
            ShowOTPSecretButton.Text = "Hide"
            OTPBarcode.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Works like ShowOTPSecretButton_Click, except the QR code reappears only for YubiKey type 1,
    ''' the only type whose generate button is enabled.
    ''' </summary>
    Private Sub ShowYubiKeySecretButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowYubiKeySecretButton.Click
        If YubiSecretKey.TextMode = TextBoxMode.SingleLine Then
            YubiSecretKey.TextMode = TextBoxMode.Password
            YubiSecretKey.Attributes.Add("value", YubiSecretKey.Text)
            ShowYubiKeySecretButton.Text = "Show"
            YubiKeyOTPBarcode.Visible = False
        Else
            YubiSecretKey.TextMode = TextBoxMode.SingleLine
            YubiSecretKey.Attributes.Add("value", YubiSecretKey.Text)
            ShowYubiKeySecretButton.Text = "Hide"

            If YubiType.SelectedValue = "1" Then
                YubiKeyOTPBarcode.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loading on demand locks the tree options and forces HideNodes to "False"; turning it off
    ''' unlocks them without restoring an earlier value.
    ''' </summary>
    Private Sub PasswordsLoadOnDemand_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PasswordsLoadOnDemand.SelectedIndexChanged
        If PasswordsLoadOnDemand.SelectedValue = "True" Then
            CollapseTree.Enabled = False
            HideNodes.Enabled = False
            HideNodes.SelectedValue = "False"
        Else
            CollapseTree.Enabled = True
            HideNodes.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Each of types 0, 1 and 2 sets every field's enabled state; any other value leaves the fields
    ''' as they were.
    ''' </summary>
    Private Sub YubiType_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.Web.UI.RadComboBoxSelectedIndexChangedEventArgs) Handles YubiType.SelectedIndexChanged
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

        ' Type 1 pins the step to 30, and that value goes into the period field of the YubiKey QR
        ' URI.
        If YubiType.SelectedValue = "1" Then
            YubiTOTPTimeStep.Text = "30"
        End If
    End Sub

End Class
