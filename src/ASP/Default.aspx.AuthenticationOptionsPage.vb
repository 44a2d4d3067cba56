Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    ''' <summary>
    ''' Builds part of the preferences page's authentication options tab and the start of its mobile
    ''' access tab. Leaf builders create one control, store it in its page field, apply the
    ''' stylesheet skin and set fixed properties. Container builders call leaf builders and add each
    ''' result through IParserAccessor.AddParsedSubObject, so call order is render order.
    ''' LiteralControls between them carry raw HTML, and many of them open a tag that a later
    ''' literal closes. Visibility is set two ways: Visible False drops a control from the output on
    ''' the server, while an inline display style leaves it in the markup for the browser to show or
    ''' hide.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadBarcode1() As Global.Telerik.Web.UI.RadBarcode
        Dim ctrl As Global.Telerik.Web.UI.RadBarcode = New Global.Telerik.Web.UI.RadBarcode()
        RadBarcode1 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RadBarcode1"
        ctrl.Type = Global.Telerik.Web.UI.BarcodeType.QRCode
        ' Width and height are both 220 pixels, giving a square area that matches the square QR
        ' symbol.
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Height = New Global.System.Web.UI.WebControls.Unit(220.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The negative top margin is written as a raw style attribute through IAttributeAccessor
        ' and pulls the barcode up 7 pixels toward the content above it.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -7px;")
        ' QR-specific options are filled in place on the control's own QRCodeSettings object by
        ' __BuildControl__control591, after the barcode type has been set to QRCode.
        __BuildControl__control591(ctrl.QRCodeSettings)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104828, 160, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the table cell that holds the barcode, then its row and table. It is added last in
    ''' GoogleOTPVisible, after RadBarcode1, so the barcode stays inside that cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control592() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>                                        " & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 104988, 254, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the GoogleOTPVisible div: the key's label and text box, the Show, Generate and Clear
    ''' buttons, and the QR barcode, with literals between them. SecretKey, ShowButton,
    ''' GenerateButton, ClearButton and RadBarcode1 are the IDs the ShowButton AJAX setting
    ''' refreshes, so these controls come back together after a Show click.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGoogleOTPVisible() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        GoogleOTPVisible = ctrl
        ctrl.ID = "GoogleOTPVisible"
        Dim literalStart As Global.System.Web.UI.LiteralControl = __BuildControl__control586()
        ' The div is reached through IParserAccessor, so children go in by AddParsedSubObject in
        ' the order they are built, which is also the order they render.
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literalStart)
        ' The key's label goes in before its text box, and both come before the buttons that act
        ' on the key.
        Dim secretKeyLabelCtrl As Global.System.Web.UI.WebControls.Label = __BuildControlSecretKeyLabel()
        parser.AddParsedSubObject(secretKeyLabelCtrl)
        Dim secretKeyCtrl As Global.System.Web.UI.WebControls.TextBox = __BuildControlSecretKey()
        parser.AddParsedSubObject(secretKeyCtrl)
        Dim literalAfterKey As Global.System.Web.UI.LiteralControl = __BuildControl__control587()
        parser.AddParsedSubObject(literalAfterKey)
        ' Each button is followed by its own literal, which keeps the spacing markup between the
        ' Show, Generate and Clear buttons.
        Dim showButtonCtrl As Global.Telerik.Web.UI.RadButton = __BuildControlShowButton()
        parser.AddParsedSubObject(showButtonCtrl)
        Dim literalAfterShow As Global.System.Web.UI.LiteralControl = __BuildControl__control588()
        parser.AddParsedSubObject(literalAfterShow)
        Dim generateButtonCtrl As Global.Telerik.Web.UI.RadButton = __BuildControlGenerateButton()
        parser.AddParsedSubObject(generateButtonCtrl)
        Dim literalAfterGenerate As Global.System.Web.UI.LiteralControl = __BuildControl__control589()
        parser.AddParsedSubObject(literalAfterGenerate)
        Dim clearButtonCtrl As Global.Telerik.Web.UI.RadButton = __BuildControlClearButton()
        parser.AddParsedSubObject(clearButtonCtrl)
        Dim literalAfterClear As Global.System.Web.UI.LiteralControl = __BuildControl__control590()
        parser.AddParsedSubObject(literalAfterClear)
        ' The barcode is built here and placed after the Clear button's literal. The ID
        ' RadBarcode1 it receives is the one the AJAX targets name.
        Dim barcodeCtrl As Global.Telerik.Web.UI.RadBarcode = __BuildControlRadBarcode1()
        parser.AddParsedSubObject(barcodeCtrl)
        Dim literalEnd As Global.System.Web.UI.LiteralControl = __BuildControl__control592()
        parser.AddParsedSubObject(literalEnd)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 103270, 1978, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes a div, then the fieldset, then adds a line break. Both tags were opened by literals
    ''' built earlier in this section.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control593() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                    </fieldset>" & vbCrLf & "                                     <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105248, 176, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the GoogleAuthenticatorSettings section: an opening literal, the GoogleOTPHidden div,
    ''' a middle literal, the GoogleOTPVisible div and a closing literal. Both inner divs are
    ''' created on every build, with the hidden one first.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGoogleAuthenticatorSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        GoogleAuthenticatorSettings = ctrl
        ctrl.ID = "GoogleAuthenticatorSettings"
        ' display: block is an inline CSS style, not Visible, so the section is sent in the markup
        ' and CSS decides whether it shows.
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim literalStart As Global.System.Web.UI.LiteralControl = __BuildControl__control580()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literalStart)
        ' The hidden variant is added before the visible one, so it comes first in the output.
        Dim hiddenDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGoogleOTPHidden()
        parser.AddParsedSubObject(hiddenDiv)
        Dim literalMiddle As Global.System.Web.UI.LiteralControl = __BuildControl__control585()
        parser.AddParsedSubObject(literalMiddle)
        Dim visibleDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGoogleOTPVisible()
        parser.AddParsedSubObject(visibleDiv)
        Dim literalEnd As Global.System.Web.UI.LiteralControl = __BuildControl__control593()
        parser.AddParsedSubObject(literalEnd)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 101013, 4417, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace between GoogleAuthenticatorSettings and SeparatePasswordSettings.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control594() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105430, 36, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens a 900-pixel fieldset with its legend, an inner padded div and the instruction text.
    ''' The div and the fieldset are both closed by __BuildControl__control598.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control595() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf & "                                    <legend>Separate Password</legend>" & vbCrLf & "                                        <div style=""padding: 10px;"">" & vbCrLf & "                                            Please specify a password to use if you have selected the 'Separate Password' authentication option." & vbCrLf & "                                            <br /><br />" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105540, 480, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Bold "Password:" caption placed just before the password box inside AuthPassword2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control596() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                    <strong>Password:</strong> ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106083, 81, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the SeparatePassword text box, stored in the page field of the same name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSeparatePassword() As Global.System.Web.UI.WebControls.TextBox
        Dim ctrl As Global.System.Web.UI.WebControls.TextBox = New Global.System.Web.UI.WebControls.TextBox()
        SeparatePassword = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SeparatePassword"
        ctrl.Width = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' MaxLength 100 becomes the input's maxlength attribute. It limits typing in the browser;
        ' a posted value is not cut to 100 characters by this setting.
        ctrl.MaxLength = 100
        ' In Password mode the box renders as a password input and does not write its value back
        ' into the HTML, so after a postback the box shows empty even if the user had typed in it.
        ctrl.TextMode = Global.System.Web.UI.WebControls.TextBoxMode.Password
        ' Autocomplete is turned off twice: through AutoCompleteType Disabled here and as a raw
        ' autocomplete="off" attribute on the next line, so the attribute is present however the
        ' typed property renders.
        ctrl.AutoCompleteType = Global.System.Web.UI.WebControls.AutoCompleteType.Disabled
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106164, 161, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace that ends AuthPassword2 after the password box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control597() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106325, 50, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the AuthPassword2 div around the caption and the SeparatePassword box. Its display:
    ''' block is CSS only, so the div is always rendered.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthPassword2() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        AuthPassword2 = ctrl
        ctrl.ID = "AuthPassword2"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim literalStart As Global.System.Web.UI.LiteralControl = __BuildControl__control596()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literalStart)
        Dim passwordBox As Global.System.Web.UI.WebControls.TextBox = __BuildControlSeparatePassword()
        parser.AddParsedSubObject(passwordBox)
        Dim literalEnd As Global.System.Web.UI.LiteralControl = __BuildControl__control597()
        parser.AddParsedSubObject(literalEnd)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106020, 361, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the padded div and the fieldset opened by __BuildControl__control595.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control598() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                     </fieldset>" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106381, 132, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds SeparatePasswordSettings from the fieldset-opening literal, AuthPassword2 and the
    ''' closing literal. The nesting is SeparatePasswordSettings, then AuthPassword2, then the
    ''' SeparatePassword box, so hiding the outer div with CSS also hides the password box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSeparatePasswordSettings() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        SeparatePasswordSettings = ctrl
        ctrl.ID = "SeparatePasswordSettings"
        CType(ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim literalStart As Global.System.Web.UI.LiteralControl = __BuildControl__control595()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literalStart)
        Dim passwordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlAuthPassword2()
        parser.AddParsedSubObject(passwordDiv)
        Dim literalEnd As Global.System.Web.UI.LiteralControl = __BuildControl__control598()
        parser.AddParsedSubObject(literalEnd)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 105466, 1053, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes a div opened by an earlier literal of this page view and ends the tab's content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control599() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            </div>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106519, 62, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the AuthenticationOptionsPage RadPageView and stores it in its page field. It adds an
    ''' alert image and the AuthenticationOption combo box, then twelve settings divs from
    ''' FormsPasswordReset to SeparatePasswordSettings, with a literal between each pair and one at
    ''' the end.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationOptionsPage() As Global.Telerik.Web.UI.RadPageView
        Dim ctrl As Global.Telerik.Web.UI.RadPageView = New Global.Telerik.Web.UI.RadPageView()
        AuthenticationOptionsPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthenticationOptionsPage"
        Dim literal471 As Global.System.Web.UI.LiteralControl = __BuildControl__control471()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literal471)
        ' The alert image goes in before the AuthenticationOption combo, so it renders just ahead
        ' of it with only __BuildControl__control472 between them.
        Dim optionAlert As Global.System.Web.UI.WebControls.Image = __BuildControlAuthenticationOptionAlert()
        parser.AddParsedSubObject(optionAlert)
        Dim literal472 As Global.System.Web.UI.LiteralControl = __BuildControl__control472()
        parser.AddParsedSubObject(literal472)
        Dim optionCombo As Global.Telerik.Web.UI.RadComboBox = __BuildControlAuthenticationOption()
        parser.AddParsedSubObject(optionCombo)
        Dim literal500 As Global.System.Web.UI.LiteralControl = __BuildControl__control500()
        parser.AddParsedSubObject(literal500)
        ' From here the builder alternates one literal and one settings div. This order fixes the
        ' top-to-bottom order of the sections on the tab, and each literal supplies the markup
        ' between two sections.
        Dim formsPasswordResetDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlFormsPasswordReset()
        parser.AddParsedSubObject(formsPasswordResetDiv)
        Dim literal508 As Global.System.Web.UI.LiteralControl = __BuildControl__control508()
        parser.AddParsedSubObject(literal508)
        Dim scramblePadDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlScramblePadSettings()
        parser.AddParsedSubObject(scramblePadDiv)
        Dim literal513 As Global.System.Web.UI.LiteralControl = __BuildControl__control513()
        parser.AddParsedSubObject(literal513)
        Dim oneTimePasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlOneTimePasswordSettings()
        parser.AddParsedSubObject(oneTimePasswordDiv)
        Dim literal537 As Global.System.Web.UI.LiteralControl = __BuildControl__control537()
        parser.AddParsedSubObject(literal537)
        Dim yubiKeyDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlYubiKeySettings()
        parser.AddParsedSubObject(yubiKeyDiv)
        Dim literal561 As Global.System.Web.UI.LiteralControl = __BuildControl__control561()
        parser.AddParsedSubObject(literal561)
        Dim radiusDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlRADIUSSettings()
        parser.AddParsedSubObject(radiusDiv)
        Dim literal564 As Global.System.Web.UI.LiteralControl = __BuildControl__control564()
        parser.AddParsedSubObject(literal564)
        Dim securIDDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlSecurIDSettings()
        parser.AddParsedSubObject(securIDDiv)
        Dim literal567 As Global.System.Web.UI.LiteralControl = __BuildControl__control567()
        parser.AddParsedSubObject(literal567)
        Dim authAnvilDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlAuthAnvilSettings()
        parser.AddParsedSubObject(authAnvilDiv)
        Dim literal570 As Global.System.Web.UI.LiteralControl = __BuildControl__control570()
        parser.AddParsedSubObject(literal570)
        Dim duoSecurityDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlDuoSecuritySettings()
        parser.AddParsedSubObject(duoSecurityDiv)
        Dim literal573 As Global.System.Web.UI.LiteralControl = __BuildControl__control573()
        parser.AddParsedSubObject(literal573)
        Dim safeNetDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlSafeNetSettings()
        parser.AddParsedSubObject(safeNetDiv)
        Dim literal576 As Global.System.Web.UI.LiteralControl = __BuildControl__control576()
        parser.AddParsedSubObject(literal576)
        Dim emailTempPinDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlEmailTempPinCodeSettings()
        parser.AddParsedSubObject(emailTempPinDiv)
        Dim literal579 As Global.System.Web.UI.LiteralControl = __BuildControl__control579()
        parser.AddParsedSubObject(literal579)
        ' GoogleAuthenticatorSettings comes second to last and holds the key and QR barcode
        ' section built above.
        Dim googleAuthenticatorDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlGoogleAuthenticatorSettings()
        parser.AddParsedSubObject(googleAuthenticatorDiv)
        Dim literal594 As Global.System.Web.UI.LiteralControl = __BuildControl__control594()
        parser.AddParsedSubObject(literal594)
        ' SeparatePasswordSettings is the last section. Only __BuildControl__control599 follows
        ' it, closing the tab's content div.
        Dim separatePasswordDiv As Global.System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControlSeparatePasswordSettings()
        parser.AddParsedSubObject(separatePasswordDiv)
        Dim literal599 As Global.System.Web.UI.LiteralControl = __BuildControl__control599()
        parser.AddParsedSubObject(literal599)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 67236, 39367, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' HTML comments marking the end of the authentication tab and the start of the mobile access
    ''' tab. They reach the browser as comments and do not change the layout.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control600() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                        <!-- End of Authentication Options Tab -->" & vbCrLf & vbCrLf & "                       <!-- Beginning of Mobile Access Options Tab -->" & vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106603, 170, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens a 15-pixel padded div for the mobile access content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control601() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                            <div style=""padding: 15px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106831, 92, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Instruction text shown when mobile access is available.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control602() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                Please select select appropriate options below for accessing Passwordstate via a mobile device.<br /><br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106986, 175, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds MobileAccessEnabledDIV around the instruction text. It and MobileAccessDisabledDIV
    ''' are built with opposite Visible values, so by default the instruction renders and the
    ''' disabled notice does not.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessEnabledDIV() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        MobileAccessEnabledDIV = ctrl
        ctrl.ID = "MobileAccessEnabledDIV"
        ' Visible True is already the default; setting it explicitly sets it against the False of
        ' the disabled-notice div.
        ctrl.Visible = True
        Dim literalText As Global.System.Web.UI.LiteralControl = __BuildControl__control602()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literalText)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106923, 244, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace between the two mobile access divs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control603() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                " & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107167, 68, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Whitespace placed first inside the disabled notice, before the red icon.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control604() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107300, 38, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Red info icon for the disabled notice, stored in Image3.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlImage3() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        Image3 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image3"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107338, 99, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Notice text stating that mobile access is disabled for all users.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control605() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("&nbsp;Please note your Passwordstate Security Administrator(s) have disabled mobile access for all users.<br /><br /><br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107437, 157, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the MobileAccessDisabledDIV notice from whitespace, Image3 and the notice text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileAccessDisabledDIV() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        MobileAccessDisabledDIV = ctrl
        ctrl.ID = "MobileAccessDisabledDIV"
        ' With Visible False, neither this div nor Image3 nor the notice text is rendered unless
        ' Visible is set True before rendering.
        ctrl.Visible = False
        Dim literalStart As Global.System.Web.UI.LiteralControl = __BuildControl__control604()
        Dim parser As Global.System.Web.UI.IParserAccessor = ctrl
        parser.AddParsedSubObject(literalStart)
        Dim infoImage As Global.System.Web.UI.WebControls.Image = __BuildControlImage3()
        parser.AddParsedSubObject(infoImage)
        Dim literalText As Global.System.Web.UI.LiteralControl = __BuildControl__control605()
        parser.AddParsedSubObject(literalText)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107235, 365, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Bold caption for the mobile home page choice.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control606() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                <strong>Set the Mobile default home page to:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107600, 95, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the red alert image beside the home page choice. It starts hidden, and its tooltip
    ''' says the setting is disabled and set by an administrator.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileHomePageAlert() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        MobileHomePageAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileHomePageAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107695, 204, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Line break that ends the caption line before the radio buttons.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control607() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107899, 40, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' First option, with value "L" and text "Password List Search". It is marked Selected, so it
    ''' is the default choice unless something else changes the selection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control609() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "L"
        item.Selected = True
        item.Text = "Password List Search"
        Return item
    End Function

    ''' <summary>
    ''' Second option, with value "P" and text "Password Search", not preselected. Code reading
    ''' MobileHomePage.SelectedValue gets one of these values, not the display text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control610() As Global.System.Web.UI.WebControls.ListItem
        Dim item As Global.System.Web.UI.WebControls.ListItem = New Global.System.Web.UI.WebControls.ListItem()
        item.Value = "P"
        item.Text = "Password Search"
        Return item
    End Function

    ''' <summary>
    ''' Adds the two options to the list's Items in order, "L" before "P", which is also their
    ''' left-to-right order on screen.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control608(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        Dim listSearchItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control609()
        __ctrl.Add(listSearchItem)
        Dim passwordSearchItem As Global.System.Web.UI.WebControls.ListItem = __BuildControl__control610()
        __ctrl.Add(passwordSearchItem)
    End Sub

    ''' <summary>
    ''' Builds the MobileHomePage radio button list and stores it in its page field; its options
    ''' come from __BuildControl__control608.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileHomePage() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As Global.System.Web.UI.WebControls.RadioButtonList = New Global.System.Web.UI.WebControls.RadioButtonList()
        MobileHomePage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileHomePage"
        ' Horizontal repeat direction puts the two options side by side on one line.
        ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        __BuildControl__control608(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 107939, 346, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Line breaks and the bold caption for the mobile record limit.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control611() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl(vbCrLf & "                                <br /><br />" & vbCrLf & vbCrLf & "                                <strong>When searching for Password Lists or Passwords, limit the number of records displayed to:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108285, 194, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds MobileMaxRecordsAlert, the alert image for the record limit. Like
    ''' MobileHomePageAlert, it starts with Visible False and the same administrator tooltip.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlMobileMaxRecordsAlert() As Global.System.Web.UI.WebControls.Image
        Dim ctrl As Global.System.Web.UI.WebControls.Image = New Global.System.Web.UI.WebControls.Image()
        MobileMaxRecordsAlert = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileMaxRecordsAlert"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        ctrl.Visible = False
        ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108479, 206, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Line break and a note that limiting the number of records can help performance on slower
    ''' networks.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control612() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl = New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                (as mobile devices typically operate on slower networks, limiting the number of records returned can help improve performance)" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108685, 200, True})
        Return ctrl
    End Function

End Class
End Namespace
