Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    ''' <summary>
    ''' Builds the Clear button for the masked key block. It mirrors ClearYubiKeyOTPSecretButton but
    ''' needs its own ID, because both buttons sit inside plain div elements, which are not naming
    ''' containers, so equal IDs would clash on the page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlClearYubiKeyOTPSecretButton2() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As New Global.Telerik.Web.UI.RadButton()
        ' The field is set before any property so that page code such as SetYubikeySettings
        ' reaches this same instance later in the request.
        ClearYubiKeyOTPSecretButton2 = ctrl
        ctrl.SkinID = "Metro"
        ' SkinID has to be set before this call so that the "Metro" skin is the one applied.
        ' Properties set after the call override the skin's values.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClearYubiKeyOTPSecretButton2"
        ctrl.Text = "Clear"
        ctrl.ToolTip = "Click to clear your Secret Key"
        ' IAttributeAccessor writes the style attribute as given, lifting the button by 2 pixels.
        ' Every Metro button in the YubiKey blocks uses the same offset, so a row of them stays
        ' level.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        ' The finished control is handed to the page's trace hook along with a fixed array of
        ' values, then returned to the parent builder that adds it.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93037, 183, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control551() As LiteralControl
        ' Emits closing tags for a cell, a row and a table, so it has to stay the last child of
        ' YubikeyOTPHidden. Moved earlier, it would close the table before the Clear button is
        ' rendered.
        Dim literal As New LiteralControl(vbCrLf & "                                                    </td>" & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93220, 214, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the div that replaces the editable key when a YubiKey secret is stored and
    ''' Hide2FASecrets is "True". SetYubikeySettings always sets this div and YubikeyOTPVisible to
    ''' opposite visibility.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlYubikeyOTPHidden() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        YubikeyOTPHidden = ctrl
        ctrl.ID = "YubikeyOTPHidden"
        ' Children are added through IParserAccessor in markup order, and that order is the render
        ' order, so literal fragments and controls must stay interleaved exactly as listed.
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control548())
        parser.AddParsedSubObject(__BuildControlLabel13())
        parser.AddParsedSubObject(__BuildControl__control549())
        parser.AddParsedSubObject(__BuildControlLabel14())
        parser.AddParsedSubObject(__BuildControl__control550())
        parser.AddParsedSubObject(__BuildControlClearYubiKeyOTPSecretButton2())
        parser.AddParsedSubObject(__BuildControl__control551())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 92224, 1216, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control552() As LiteralControl
        ' Only whitespace between the masked and editable blocks. It changes the HTML source but
        ' not the layout.
        Dim literal As New LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93440, 46, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control553() As LiteralControl
        ' Opens the table, the row and the first cell that hold the key box and buttons.
        ' __control557 ends this cell and opens the barcode cell, and __control559 closes
        ' everything, so the three fragments only nest correctly in that order.
        Dim literal As New LiteralControl(vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & "                                                <tr>" & vbCrLf & "                                                    <td style=""vertical-align: top; padding-top: 10px;"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93529, 314, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel6() As Label
        Dim ctrl As New Label()
        Label6 = ctrl
        ' No SkinID is set, so only the theme's default Label skin applies, if there is one,
        ' before Bold and Text override it.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label6"
        ctrl.Font.Bold = True
        ctrl.Text = "Secret Key: "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93843, 87, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlYubiSecretKey() As TextBox
        ' The box starts as a plain single-line input. When a secret is stored, SetYubikeySettings
        ' switches it to Password mode and supplies the secret through the value attribute.
        ' Save2FASecrets later reads its Text.
        Dim ctrl As New TextBox()
        YubiSecretKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "YubiSecretKey"
        ' This is the only place the width is fixed. At 300 pixels the box and the three buttons
        ' share the first cell of the table.
        ctrl.Width = New Unit(300.0R, UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93930, 75, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control554() As LiteralControl
        ' The non-breaking space keeps a gap between the key box and the Show button even when the
        ' line wraps.
        Dim literal As New LiteralControl(" &nbsp;" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 94005, 65, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlShowYubiKeySecretButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As New Global.Telerik.Web.UI.RadButton()
        ' The Show button shares the Metro skin and the -2px offset with Generate and Clear, so
        ' all three line up beside the key box.
        ShowYubiKeySecretButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ShowYubiKeySecretButton"
        ctrl.Text = "Show"
        ctrl.ToolTip = "Click to show your Secret Key"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94070, 176, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control555() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 94246, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlGenerateYubiKeyOTPSecretButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As New Global.Telerik.Web.UI.RadButton()
        ' SetYubikeySettings leaves this button enabled only for YubiType "1". Types "0" and "2"
        ' disable it, and any other value keeps the state set here.
        GenerateYubiKeyOTPSecretButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateYubiKeyOTPSecretButton"
        ctrl.Text = "Generate"
        ctrl.ToolTip = "Click to generate a new random Secret Key"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94304, 199, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control556() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 94503, 58, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlClearYubiKeyOTPSecretButton() As Global.Telerik.Web.UI.RadButton
        Dim ctrl As New Global.Telerik.Web.UI.RadButton()
        ' This is the Clear button of the editable block. The masked block builds its own copy,
        ' ClearYubiKeyOTPSecretButton2.
        ClearYubiKeyOTPSecretButton = ctrl
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClearYubiKeyOTPSecretButton"
        ctrl.Text = "Clear"
        ctrl.ToolTip = "Click to clear your Secret Key"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94561, 182, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control557() As LiteralControl
        ' The leading break ends the button row. The second cell's 40-pixel left padding keeps the
        ' QR code apart from the buttons.
        Dim literal As New LiteralControl("<br />" & vbCrLf & "                                                    </td>" & vbCrLf & "                                                    <td style=""vertical-align: top; padding-left: 40px;"">" & vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 94743, 230, True})
        Return literal
    End Function

    ''' <summary>
    ''' Receives the barcode's QRCodeSettings and changes nothing, so the settings keep their
    ''' defaults here. SetYubikeySettings sets error correction M, byte mode, version 6 and dot size
    ''' 5 in code once a secret exists.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control558(ByVal __ctrl As Global.Telerik.Web.UI.Barcode.QRCodeSettings)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlYubiKeyOTPBarcode() As Global.Telerik.Web.UI.RadBarcode
        Dim ctrl As New Global.Telerik.Web.UI.RadBarcode()
        ' SetYubikeySettings sets Visible to False on every call and writes the otpauth URL into
        ' Text, so this builder only fixes the type, size and position.
        YubiKeyOTPBarcode = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "YubiKeyOTPBarcode"
        ctrl.Type = Global.Telerik.Web.UI.BarcodeType.QRCode
        ' Version 6, set in SetYubikeySettings, gives a QR symbol of 41 modules per side (17 + 4 ×
        ' 6), drawn in this fixed 220 by 220 pixel box.
        ctrl.Width = New Unit(220.0R, UnitType.Pixel)
        ctrl.Height = New Unit(220.0R, UnitType.Pixel)
        ' The -7px offset raises the code towards the top of its padded cell.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -7px;")
        ' This runs after Type is set, so it receives the settings object of the configured QR
        ' barcode.
        __BuildControl__control558(ctrl.QRCodeSettings)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 94973, 166, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control559() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                                    </td>       " & vbCrLf & "                                                </tr>" & vbCrLf & "                                            </table>" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95139, 225, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the editable block: label, key box, Show, Generate and Clear buttons, then the QR
    ''' code. Save2FASecrets writes the YubiKey settings only while this div is visible, so hiding
    ''' it also stops them from being saved.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlYubikeyOTPVisible() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        YubikeyOTPVisible = ctrl
        ctrl.ID = "YubikeyOTPVisible"
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control553())
        parser.AddParsedSubObject(__BuildControlLabel6())
        parser.AddParsedSubObject(__BuildControlYubiSecretKey())
        parser.AddParsedSubObject(__BuildControl__control554())
        parser.AddParsedSubObject(__BuildControlShowYubiKeySecretButton())
        parser.AddParsedSubObject(__BuildControl__control555())
        parser.AddParsedSubObject(__BuildControlGenerateYubiKeyOTPSecretButton())
        parser.AddParsedSubObject(__BuildControl__control556())
        parser.AddParsedSubObject(__BuildControlClearYubiKeyOTPSecretButton())
        parser.AddParsedSubObject(__BuildControl__control557())
        parser.AddParsedSubObject(__BuildControlYubiKeyOTPBarcode())
        parser.AddParsedSubObject(__BuildControl__control559())
        ' The whole block is traced after all of its children are attached, so the trace sees the
        ' finished subtree.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 93486, 1884, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control560() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                    </fieldset>" & vbCrLf & "                                    <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95370, 175, True})
        Return literal
    End Function

    ''' <summary>
    ''' Wraps every YubiKey field: the type, the TOTP time step and clock drift, the HOTP counter
    ''' and digits, then the masked and editable key blocks. SetYubikeySettings fills these from
    ''' session and enables the fields that match the type.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlYubiKeySettings() As HtmlGenericControl
        Dim ctrl As New HtmlGenericControl("div")
        YubiKeySettings = ctrl
        ctrl.ID = "YubiKeySettings"
        ' The inline display:block style means the container renders shown, whatever its
        ' children's visibility.
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control538())
        parser.AddParsedSubObject(__BuildControlYubiType())
        parser.AddParsedSubObject(__BuildControl__control543())
        parser.AddParsedSubObject(__BuildControlYubiTOTPTimeStep())
        parser.AddParsedSubObject(__BuildControl__control544())
        parser.AddParsedSubObject(__BuildControlYubiTOTPClockDrift())
        parser.AddParsedSubObject(__BuildControl__control545())
        parser.AddParsedSubObject(__BuildControlYubiHOTPUserCounter())
        parser.AddParsedSubObject(__BuildControl__control546())
        parser.AddParsedSubObject(__BuildControlYubiHOTPOTPDigits())
        parser.AddParsedSubObject(__BuildControl__control547())
        ' Both key blocks are always built. Their Visible flags, not their construction, decide
        ' which one reaches the browser.
        parser.AddParsedSubObject(__BuildControlYubikeyOTPHidden())
        parser.AddParsedSubObject(__BuildControl__control552())
        parser.AddParsedSubObject(__BuildControlYubikeyOTPVisible())
        parser.AddParsedSubObject(__BuildControl__control560())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 86664, 8887, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control561() As LiteralControl
        ' Only blank lines and indentation between the YubiKey and RADIUS sections.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95551, 37, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control562() As LiteralControl
        ' Static heading and prompt for the RADIUS fieldset. The tab characters are only
        ' whitespace inside the emitted HTML.
        Dim literal As New LiteralControl(vbCrLf & "                                    <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf & "                                    <legend>RADIUS Username</legend>" & vbCrLf & "                                        <div style=""padding: 10px;"">" & vbCrLf & "                                            Please specify the user's RADIUS Username value below." & vbCrLf & "                                            <br /><br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "                <strong>RADIUS Username:</strong>&nbsp;" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95652, 496, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSUserName() As TextBox
        Dim ctrl As New TextBox()
        ' SavePreferences passes RADIUSUserName.Text to UpdateUserPreferences as entered,
        ' alongside the other usernames.
        RADIUSUserName = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "RADIUSUserName"
        ctrl.Visible = True
        ctrl.Width = New Unit(200.0R, UnitType.Pixel)
        ctrl.Text = ""
        ' MaxLength is rendered as the input's maxlength attribute, so the browser accepts at most
        ' 100 characters. SavePreferences does not shorten the value before saving.
        ctrl.MaxLength = 100
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96148, 115, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control563() As LiteralControl
        ' Closes the padding div and the fieldset opened by __control562, then adds a break before
        ' the next section.
        Dim literal As New LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                    </fieldset>" & vbCrLf & "                                    <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 96263, 175, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlRADIUSSettings() As HtmlGenericControl
        ' Groups the RADIUS fieldset and its text box. Like the YubiKey container, it starts with
        ' display:block.
        Dim ctrl As New HtmlGenericControl("div")
        RADIUSSettings = ctrl
        ctrl.ID = "RADIUSSettings"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim parser As IParserAccessor = ctrl
        ' The opening fragment, the text box and the closing fragment must stay in this order, or
        ' the fieldset tags will not enclose the box.
        parser.AddParsedSubObject(__BuildControl__control562())
        parser.AddParsedSubObject(__BuildControlRADIUSUserName())
        parser.AddParsedSubObject(__BuildControl__control563())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 95588, 856, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control564() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 96444, 36, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control565() As LiteralControl
        ' Heading and prompt for the SecurID fieldset. __control566 closes the div and fieldset it
        ' opens.
        Dim literal As New LiteralControl(vbCrLf & "                                    <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf & "                                    <legend>SecurID User ID</legend>" & vbCrLf & "                                        <div style=""padding: 10px;"">" & vbCrLf & "                                            Please specify your SecurID User ID value below." & vbCrLf & "                                            <br /><br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "                <strong>SecurID User ID:</strong>&nbsp;" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 96545, 490, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecurIDUserID() As TextBox
        Dim ctrl As New TextBox()
        ' SecurIDUserID.Text goes to UpdateUserPreferences in SavePreferences, next to the
        ' AuthAnvil and RADIUS names.
        SecurIDUserID = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "SecurIDUserID"
        ctrl.Visible = True
        ctrl.Width = New Unit(200.0R, UnitType.Pixel)
        ctrl.Text = ""
        ' The browser caps entry at 100 characters through the rendered maxlength attribute, as it
        ' does for the RADIUS and AuthAnvil boxes.
        ctrl.MaxLength = 100
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97035, 115, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control566() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                    </fieldset>" & vbCrLf & "                                    <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97150, 175, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSecurIDSettings() As HtmlGenericControl
        ' Same three-part shape as RADIUSSettings: opening fragment, text box, closing fragment.
        Dim ctrl As New HtmlGenericControl("div")
        SecurIDSettings = ctrl
        ctrl.ID = "SecurIDSettings"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "display: block;")
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(__BuildControl__control565())
        parser.AddParsedSubObject(__BuildControlSecurIDUserID())
        parser.AddParsedSubObject(__BuildControl__control566())
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 96480, 851, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control567() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97331, 36, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control568() As LiteralControl
        ' Heading and prompt for the AuthAnvil fieldset. The div and fieldset it opens are closed
        ' by __control569.
        Dim literal As New LiteralControl(vbCrLf & "                                    <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf & "                                    <legend>AuthAnvil Username</legend>" & vbCrLf & "                                        <div style=""padding: 10px;"">" & vbCrLf & "                                            Please specify your Auth Anvil Username value below." & vbCrLf & "                                            <br /><br />" & vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "                <strong>AuthAnvil Username:</strong>&nbsp;" & vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97434, 500, True})
        Return literal
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilUsername() As TextBox
        Dim ctrl As New TextBox()
        ' AuthAnvilUsername.Text is one of the values that SavePreferences passes to
        ' UpdateUserPreferences.
        AuthAnvilUsername = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AuthAnvilUsername"
        ctrl.Visible = True
        ctrl.Width = New Unit(200.0R, UnitType.Pixel)
        ' MaxLength is set before Text here, unlike the RADIUS and SecurID boxes. The two
        ' properties are independent, so the order does not change the result.
        ctrl.MaxLength = 100
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 97934, 118, False})
        Return ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control569() As LiteralControl
        ' Closes the padding div and the AuthAnvil fieldset, then adds a break, matching the
        ' closing fragments of the RADIUS and SecurID sections.
        Dim literal As New LiteralControl(vbCrLf & "                                        </div>" & vbCrLf & "                                    </fieldset>" & vbCrLf & "                                    <br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 98052, 175, True})
        Return literal
    End Function

End Class
End Namespace
