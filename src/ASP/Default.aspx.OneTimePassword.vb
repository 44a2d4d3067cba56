' Builds, in markup order, the server controls and literal HTML fragments of a preferences page's
' one-time-password section and of the key-authentication fieldset that follows it, up to its
' saved-key label. A builder for a named control creates it, stores it in the page field of the
' same name, applies the style sheet skin, sets its properties, reports it through
' __PageInspector_SetTraceData and returns it. The container builders __BuildControlOTPVisible and
' __BuildControlOneTimePasswordSettings call their child builders and append each result with
' AddParsedSubObject, so the order of those calls is the render order. The literals carry the
' table, row and cell tags around the controls, and a tag opened in one literal is often closed in
' a later one, so no literal can be moved or dropped alone.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Class preferences_default_aspx
        Inherits Global.preferences_default

        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger treat this method as non-user code, so stepping
        ''' with Just My Code passes over it, as with every builder here.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlShowOTPSecretButton() As RadButton
            Dim button As New RadButton()
            ' The page field is assigned before any property is set, so page code that reads
            ' ShowOTPSecretButton gets this same instance, already in the tree once OTPVisible
            ' adds it.
            ShowOTPSecretButton = button
            ' SkinID has to be set before ApplyStyleSheetSkin, because that call picks the skin by
            ' the SkinID it sees at that moment; assigned afterwards, the Metro skin would not be
            ' selected.
            button.SkinID = "Metro"
            ' The skin is applied before ID, Text and ToolTip are assigned, so these explicit
            ' values override anything the skin sets for the same properties.
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ShowOTPSecretButton"
            button.Text = "Show"
            button.ToolTip = "Click to show your Secret Key"
            ' IAttributeAccessor.SetAttribute writes the style attribute as given, so the -2px top
            ' margin lifts the button two pixels on its line; the Generate and Clear buttons carry
            ' the same value.
            CType(button, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
            ' The five slots are passed unchanged to __PageInspector_SetTraceData. Slot 0 is
            ' always the control just built and slot 1 is always Nothing in these methods.
            ' False in the last slot marks a server control. The literal fragments pass True here.
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 85176, 172, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control531() As LiteralControl
            ' A line break plus indentation, which the browser collapses to one space, so the
            ' inline Show and Generate buttons render one space apart instead of touching.
            Dim literal As New LiteralControl(vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 85348, 58, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlGenerateOTPSecretButton() As RadButton
            ' Same build pattern as the Show button: field first, Metro SkinID, skin, then ID,
            ' text, tooltip and the same -2px style.
            Dim button As New RadButton()
            GenerateOTPSecretButton = button
            button.SkinID = "Metro"
            button.ApplyStyleSheetSkin(Me)
            button.ID = "GenerateOTPSecretButton"
            button.Text = "Generate"
            button.ToolTip = "Click to generate a new random Secret Key"
            CType(button, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 85406, 192, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control532() As LiteralControl
            ' Whitespace between the Generate and Clear buttons, rendered as a single space just
            ' like the literal between Show and Generate.
            Dim literal As New LiteralControl(vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 85598, 58, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlClearOTPSecretButton() As RadButton
            ' Third button of the row, built the same way; it is the last control in the cell that
            ' the next literal closes.
            Dim button As New RadButton()
            ClearOTPSecretButton = button
            button.SkinID = "Metro"
            button.ApplyStyleSheetSkin(Me)
            button.ID = "ClearOTPSecretButton"
            button.Text = "Clear"
            button.ToolTip = "Click to clear your Secret Key"
            CType(button, IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
            Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 85656, 175, False})
            Return button
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control533() As LiteralControl
            ' Ends the key-and-buttons cell with a line break, closes that cell and opens a second
            ' cell padded 40px on the left, so the QR code added next sits to the right of the
            ' buttons. It must stay between the Clear button and the barcode or the cell tags stop
            ' matching.
            Dim literal As New LiteralControl("<br />" & vbCrLf &
                "                                                    </td>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; padding-left: 40px;"">" & vbCrLf &
                "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 85831, 230, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control534(settings As Telerik.Web.UI.Barcode.QRCodeSettings)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlOTPBarcode() As RadBarcode
            ' The barcode is stored in OTPBarcode before it is configured, so the page can later
            ' reach this instance through that field.
            Dim barcode As New RadBarcode()
            OTPBarcode = barcode
            ' No SkinID is set here, unlike the buttons, so only the control type's default skin,
            ' if the theme has one, is applied.
            barcode.ApplyStyleSheetSkin(Me)
            barcode.ID = "OTPBarcode"
            ' Type selects QR code encoding, so the barcode settings passed to
            ' __BuildControl__control534 below are the QRCodeSettings of this barcode.
            barcode.Type = BarcodeType.QRCode
            barcode.Width = New Unit(220.0, UnitType.Pixel)
            ' Both sides are 220 pixels, so the QR code renders square.
            barcode.Height = New Unit(220.0, UnitType.Pixel)
            ' A -7px top margin lifts the 220-pixel code seven pixels within its cell.
            CType(barcode, IAttributeAccessor).SetAttribute("style", "margin-top: -7px;")
            __BuildControl__control534(barcode.QRCodeSettings)
            Me.__PageInspector_SetTraceData(New Object() {barcode, Nothing, 86061, 159, False})
            Return barcode
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control535() As LiteralControl
            ' Closes the barcode cell, its row and the whole table, so it has to remain the last
            ' child of OTPVisible.
            Dim literal As New LiteralControl(vbCrLf &
                "                                                    </td>       " & vbCrLf &
                "                                                </tr>" & vbCrLf &
                "                                            </table>" & vbCrLf &
                "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86220, 221, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlOTPVisible() As HtmlGenericControl
            ' The div gets the ID OTPVisible and holds the secret-key row: label, key box, three
            ' buttons and the QR code, each separated by literal markup.
            Dim div As New HtmlGenericControl("div")
            OTPVisible = div
            div.ID = "OTPVisible"
            ' This literal is built at its declaration, ahead of the other children, but it is
            ' still appended first, so the render order is unchanged.
            Dim literal529 As LiteralControl = __BuildControl__control529()
            Dim literal533 As LiteralControl
            Dim barcode As RadBarcode
            Dim literal535 As LiteralControl
            Dim label As Label
            Dim secretKeyBox As TextBox
            Dim literal530 As LiteralControl
            Dim showButton As RadButton
            Dim literal531 As LiteralControl
            Dim generateButton As RadButton
            Dim literal532 As LiteralControl
            Dim clearButton As RadButton
            ' AddParsedSubObject on the div appends each child to its Controls in call order; with
            ' twelve calls below, the div ends with twelve children in exactly this sequence.
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(literal529)
            label = __BuildControlLabel9()
            parser.AddParsedSubObject(label)
            secretKeyBox = __BuildControlOTPSecretKey()
            parser.AddParsedSubObject(secretKeyBox)
            literal530 = __BuildControl__control530()
            parser.AddParsedSubObject(literal530)
            showButton = __BuildControlShowOTPSecretButton()
            parser.AddParsedSubObject(showButton)
            literal531 = __BuildControl__control531()
            parser.AddParsedSubObject(literal531)
            generateButton = __BuildControlGenerateOTPSecretButton()
            parser.AddParsedSubObject(generateButton)
            literal532 = __BuildControl__control532()
            parser.AddParsedSubObject(literal532)
            clearButton = __BuildControlClearOTPSecretButton()
            parser.AddParsedSubObject(clearButton)
            literal533 = __BuildControl__control533()
            parser.AddParsedSubObject(literal533)
            ' The barcode is appended only after literal533 has opened the padded second cell, so
            ' it renders inside that cell.
            barcode = __BuildControlOTPBarcode()
            parser.AddParsedSubObject(barcode)
            literal535 = __BuildControl__control535()
            parser.AddParsedSubObject(literal535)
            ' Trace data for the div is reported only after all its children are built and
            ' appended.
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 84600, 1847, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control536() As LiteralControl
            ' Emits the closing div and fieldset tags plus a line break, so it must remain the
            ' last child of OneTimePasswordSettings.
            Dim literal As New LiteralControl(vbCrLf &
                "                                        </div>" & vbCrLf &
                "                                    </fieldset>" & vbCrLf &
                "                                    <br />" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86447, 175, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlOneTimePasswordSettings() As HtmlGenericControl
            ' This div wraps the whole one-time-password section, including the OTPHidden and
            ' OTPVisible divs.
            Dim div As New HtmlGenericControl("div")
            OneTimePasswordSettings = div
            div.ID = "OneTimePasswordSettings"
            ' The inline style is rendered as written, so the section starts out displayed as a
            ' block.
            CType(div, IAttributeAccessor).SetAttribute("style", "display: block;")
            Dim literal514 As LiteralControl = __BuildControl__control514()
            Dim digitsBox As TextBox
            Dim literal523 As LiteralControl
            Dim otpHidden As HtmlGenericControl
            Dim literal528 As LiteralControl
            Dim otpVisibleDiv As HtmlGenericControl
            Dim literal536 As LiteralControl
            Dim typeBox As RadComboBox
            Dim literal519 As LiteralControl
            Dim timeStepBox As TextBox
            Dim literal520 As LiteralControl
            Dim clockDriftBox As TextBox
            Dim literal521 As LiteralControl
            Dim counterBox As TextBox
            Dim literal522 As LiteralControl
            ' The locals above are declared in a different order from the one they are built in;
            ' only the order of the AddParsedSubObject calls matters: type box, time step, clock
            ' drift, counter, digits, then OTPHidden, OTPVisible and the closing literal.
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(literal514)
            typeBox = __BuildControlOTPType()
            parser.AddParsedSubObject(typeBox)
            literal519 = __BuildControl__control519()
            parser.AddParsedSubObject(literal519)
            timeStepBox = __BuildControlTOTPTimeStep()
            parser.AddParsedSubObject(timeStepBox)
            literal520 = __BuildControl__control520()
            parser.AddParsedSubObject(literal520)
            clockDriftBox = __BuildControlTOTPClockDrift()
            parser.AddParsedSubObject(clockDriftBox)
            literal521 = __BuildControl__control521()
            parser.AddParsedSubObject(literal521)
            counterBox = __BuildControlHOTPUserCounter()
            parser.AddParsedSubObject(counterBox)
            literal522 = __BuildControl__control522()
            parser.AddParsedSubObject(literal522)
            digitsBox = __BuildControlHOTPOTPDigits()
            parser.AddParsedSubObject(digitsBox)
            literal523 = __BuildControl__control523()
            parser.AddParsedSubObject(literal523)
            otpHidden = __BuildControlOTPHidden()
            parser.AddParsedSubObject(otpHidden)
            literal528 = __BuildControl__control528()
            parser.AddParsedSubObject(literal528)
            ' Building OTPVisible here builds its whole subtree at this point, so its buttons, key
            ' box and barcode fields are assigned during this call.
            otpVisibleDiv = __BuildControlOTPVisible()
            parser.AddParsedSubObject(otpVisibleDiv)
            literal536 = __BuildControl__control536()
            parser.AddParsedSubObject(literal536)
            ' The section div is reported last, after its nested OTPVisible div has already
            ' reported itself.
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 78260, 8368, False})
            Return div
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control537() As LiteralControl
            ' Two line breaks and indentation, separating the closed one-time-password fieldset
            ' from the fieldset opened by the next literal.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86628, 36, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control538() As LiteralControl
            ' Opens a 900px fieldset with its legend, the three numbered setup instructions and a
            ' table whose first row has a bold label cell, a 3px spacer cell and an input cell
            ' left open. The YubiType combo box must be built right after this literal to land in
            ' that open cell.
            Dim literal As New LiteralControl(vbCrLf &
                "                                    <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf &
                "                                    <legend>YubiKey Authentication Settings</legend>" & vbCrLf &
                "                                        <div style=""padding: 10px;"">" & vbCrLf &
                "                                            Select which type of YubiKey authentication method to use, and follow instructions below as appropriate:" & vbCrLf &
                "                                            <br /><br />" & vbCrLf &
                "                                            1. Yubico OTP - give the Secret Key field focus, and press the button on your YubiKey" & vbCrLf &
                "                                            <br />" & vbCrLf &
                "                                            2. TOTP - Generate a QR Code and use the Yubico Authenticator App to scan the QR Code in" & vbCrLf &
                "                                            <br />" & vbCrLf &
                "                                            3. HOTP - Using the Yubico Personalization tool, copy and paste the HOTP Secret Key from the tool into the field below" & vbCrLf &
                vbCrLf &
                "                                            <br /><br />" & vbCrLf &
                vbCrLf &
                "                                            <table style=""padding: 0px; border: 0px;"">" & vbCrLf &
                "                                                <tr>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px;""><strong>Authentication Type:</strong></td>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px;"">" & vbCrLf &
                "                                                         ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 86729, 1606, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control540() As RadComboBoxItem
            ' Value is a string; code reading the selected value gets "0", not the display text.
            ' The numbering runs one below the instructions: item 1 in the instruction text maps
            ' to "0", item 2 to "1", item 3 to "2".
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "Yubico OTP"
            item.Value = "0"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 88604, 55, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control541() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            ' The display text uses an en dash, not a hyphen, so a comparison against the text
            ' typed with a plain hyphen, such as "OATH - TOTP", would not match.
            item.Text = "OATH – TOTP"
            item.Value = "1"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 88721, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control542() As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.ApplyStyleSheetSkin(Me)
            item.Text = "OATH – HOTP"
            item.Value = "2"
            Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 88891, 56, False})
            Return item
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control539(items As RadComboBoxItemCollection)
            ' Items are added in order, so each item's index equals its Value: index 1 holds the
            ' "1" item.
            Dim yubicoItem As RadComboBoxItem = __BuildControl__control540()
            items.Add(yubicoItem)
            Dim totpItem As RadComboBoxItem = __BuildControl__control541()
            items.Add(totpItem)
            Dim hotpItem As RadComboBoxItem = __BuildControl__control542()
            items.Add(hotpItem)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlYubiType() As RadComboBox
            ' The combo box is stored in YubiType before configuration, so page code can read its
            ' selection through that field.
            Dim comboBox As New RadComboBox()
            YubiType = comboBox
            comboBox.ApplyStyleSheetSkin(Me)
            comboBox.ID = "YubiType"
            ' Skin here is the Telerik control's own skin name, set after ApplyStyleSheetSkin; the
            ' buttons above choose Metro through SkinID instead.
            comboBox.Skin = "Metro"
            ' With CausesValidation off, the automatic postback from this box does not run page
            ' validators, so changing the type posts back even when other fields would fail
            ' validation.
            comboBox.CausesValidation = False
            ' Every change of the selected item posts the page back immediately rather than
            ' waiting for a button.
            comboBox.AutoPostBack = True
            comboBox.Width = New Unit(155.0, UnitType.Pixel)
            ' The list opens exactly as wide as the closed box.
            comboBox.DropDownWidth = New Unit(155.0, UnitType.Pixel)
            ' The three items are added only after the size is set; the Items collection is filled
            ' by __BuildControl__control539.
            __BuildControl__control539(comboBox.Items)
            Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 88335, 758, False})
            Return comboBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control543() As LiteralControl
            ' Closes the type cell and row, then opens the Time Step row with the same label,
            ' spacer and open input cell layout.
            Dim literal As New LiteralControl(vbCrLf &
                "                                                    </td>" & vbCrLf &
                "                                                </tr>" & vbCrLf &
                "                                                <tr>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px;""><strong>Time Step:</strong></td>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px;"">" & vbCrLf &
                "                                                         ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89093, 579, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlYubiTOTPTimeStep() As TextBox
            ' The text box is stored in YubiTOTPTimeStep before being configured, so page code
            ' reads the entered time step through that field.
            Dim textBox As New TextBox()
            YubiTOTPTimeStep = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "YubiTOTPTimeStep"
            ' MaxLength renders as the input's maxlength, limiting typing in the browser to 100
            ' characters; posted text is not cut by this setting.
            textBox.MaxLength = 100
            ' At 151px the text boxes in this table are 4px narrower than the 155px combo box
            ' above them.
            textBox.Width = New Unit(151.0, UnitType.Pixel)
            ' The box starts empty; on a postback the posted value replaces this initial text.
            textBox.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 89672, 102, False})
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control544() As LiteralControl
            ' The hint starts with a space so it does not touch the text box, then the row closes
            ' and the Token Clock Drift row opens.
            Dim literal As New LiteralControl(" Generally 30 or 60 seconds" & vbCrLf &
                "                                                    </td>" & vbCrLf &
                "                                                </tr>" & vbCrLf &
                "                                                <tr>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px;""><strong>Token Clock Drift:</strong></td>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px;"">" & vbCrLf &
                "                                                         ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 89774, 614, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlYubiTOTPClockDrift() As TextBox
            Dim textBox As New TextBox()
            ' Stored in YubiTOTPClockDrift; same size, length limit and empty start as the time
            ' step box.
            YubiTOTPClockDrift = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "YubiTOTPClockDrift"
            textBox.MaxLength = 100
            textBox.Width = New Unit(151.0, UnitType.Pixel)
            textBox.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 90388, 104, False})
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control545() As LiteralControl
            ' Hint for the clock drift box, then the Counter row opens with its input cell left
            ' open for the counter box.
            Dim literal As New LiteralControl(" How many seconds your token has drifted over time" & vbCrLf &
                "                                                    </td>" & vbCrLf &
                "                                                </tr>" & vbCrLf &
                "                                                <tr>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px;""><strong>Counter:</strong></td>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px;"">" & vbCrLf &
                "                                                         ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 90492, 627, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlYubiHOTPUserCounter() As TextBox
            Dim textBox As New TextBox()
            ' Stored in YubiHOTPUserCounter, configured like the other text boxes in this table.
            YubiHOTPUserCounter = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "YubiHOTPUserCounter"
            textBox.MaxLength = 100
            textBox.Width = New Unit(151.0, UnitType.Pixel)
            textBox.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 91119, 105, False})
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control546() As LiteralControl
            ' Hint for the counter box, then the HOTP Digits row opens.
            Dim literal As New LiteralControl(" What the current Counter is for your token" & vbCrLf &
                "                                                    </td>" & vbCrLf &
                "                                                </tr>" & vbCrLf &
                "                                                <tr>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px;""><strong>HOTP Digits:</strong></td>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" & vbCrLf &
                "                                                    <td style=""vertical-align: top; height: 20px;"">" & vbCrLf &
                "                                                         ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91224, 624, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlYubiHOTPOTPDigits() As TextBox
            Dim textBox As New TextBox()
            ' Stored in YubiHOTPOTPDigits; the last input of this table and configured like the
            ' other boxes.
            YubiHOTPOTPDigits = textBox
            textBox.ApplyStyleSheetSkin(Me)
            textBox.ID = "YubiHOTPOTPDigits"
            textBox.MaxLength = 100
            textBox.Width = New Unit(151.0, UnitType.Pixel)
            textBox.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 91848, 103, False})
            Return textBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control547() As LiteralControl
            ' Hint for the digits box, then closes the last row and the settings table.
            Dim literal As New LiteralControl(" Generally 6 or 8 digits (for Counter-Based authentication)" & vbCrLf &
                "                                                    </td>" & vbCrLf &
                "                                                </tr>" & vbCrLf &
                "                                            </table>" & vbCrLf &
                "                                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91951, 273, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control548() As LiteralControl
            ' Opens a new table whose first cell is fixed at 135px, so the secret-key label below
            ' sits in a column of constant width.
            Dim literal As New LiteralControl(vbCrLf &
                "                                                <table style=""padding-top: 2px; border: 0px;"">" & vbCrLf &
                "                                                <tr>" & vbCrLf &
                "                                                    <td style=""width:135px; vertical-align: top;"">" & vbCrLf &
                "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92266, 308, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel13() As Label
            ' Label13 is bold and its text ends in a space, leaving a gap before the next cell's
            ' content.
            Dim label As New Label()
            Label13 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label13"
            label.Font.Bold = True
            label.Text = "Secret Key: "
            Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 92574, 88, False})
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control549() As LiteralControl
            ' Closes the label cell and opens a cell that is vertically centred, holding the
            ' saved-key label.
            Dim literal As New LiteralControl(vbCrLf &
                "                                                    </td>" & vbCrLf &
                "                                                    <td style=""vertical-align: middle;"">" & vbCrLf &
                "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92662, 207, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlLabel14() As Label
            ' Stored in Label14, so page code can reach this label through that field.
            Dim label As New Label()
            Label14 = label
            label.ApplyStyleSheetSkin(Me)
            label.ID = "Label14"
            ' ForeColor renders as an inline color style, so the saved-key message shows in red.
            label.ForeColor = System.Drawing.Color.Red
            label.Text = "Secret Key saved to database"
            Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 92869, 103, False})
            Return label
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control550() As LiteralControl
            ' The &nbsp; entity renders one non-breaking space after the saved-key label, because
            ' LiteralControl text is written without encoding.
            Dim literal As New LiteralControl(" &nbsp;" & vbCrLf & "                                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92972, 65, True})
            Return literal
        End Function
    End Class
End Namespace
