Option Strict On
Option Explicit On

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    ''' <summary>
    ''' Returns static HTML that opens the ScramblePad fieldset, its legend and explanation, and the
    ''' inner div that will hold the PIN box. These tags stay open until the closing literal built
    ''' by control512.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control509() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                    <fieldset style=""width: 900px; height: 100%;"">" &
            vbCrLf & "                                    <legend>ScramblePad Pin Number</legend>" &
            vbCrLf & "                                        <div style=""padding: 10px;"">" &
            vbCrLf & "                                            If you have chosen to use ScramblePad Authentication, please specify a Pin Number to use." &
            vbCrLf & "                                            <br /><br />" &
            vbCrLf & vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "                <strong>ScramblePad Pin Number:</strong><br />" &
            vbCrLf & "                                            <div style=""padding-top: 5px;"">" &
            vbCrLf & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76867, 624, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the PIN entry text box, stored in ScramblePadPin; it starts empty and 90 pixels wide.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadPin() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.ScramblePadPin = ctrl
        ' The skin is applied first so the width and text set below take precedence over it.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ScramblePadPin"
        ' Visible is already True by default for web controls, so this line only makes that state
        ' explicit; setting it to False here would drop the box's markup entirely.
        ctrl.Visible = True
        ctrl.Width = New System.Web.UI.WebControls.Unit(90.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77491, 98, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Two non-breaking spaces between the PIN box and the generate button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control510() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl("&nbsp;&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77589, 12, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the image button for generating a new PIN, stored in GeneratePinButton. An
    ''' ImageButton submits the form when clicked, so its effect depends on server-side handling of
    ''' that postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGeneratePinButton() As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton = New System.Web.UI.WebControls.ImageButton()
        Me.GeneratePinButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GeneratePinButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ' An empty OnClientClick adds no client script ahead of the submit, so nothing on the
        ' browser side can cancel the postback.
        ctrl.OnClientClick = ""
        ctrl.ToolTip = "Click to generate a new ScramblePad Pin Number."
        ' TabIndex 101 sets this button's place in keyboard focus order among controls that have a
        ' tab index. CShort converts the literal to the Short type the property takes.
        ctrl.TabIndex = CShort(101)
        ' With validation turned off, a click still posts back while other fields on the page fail
        ' validation.
        ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77601, 236, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' A line break and tab indentation before the minimum-length label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control511() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77837, 29, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the label stored in ScramblePadMinPinLength. As built here, its text contains no
    ''' length figure.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadMinPinLength() As System.Web.UI.WebControls.Label
        Dim ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        Me.ScramblePadMinPinLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ScramblePadMinPinLength"
        ctrl.Text = "(Minimum length is : )"
        ' The padding goes through IAttributeAccessor, so it appears as a literal style attribute
        ' on the rendered span.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-left: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77866, 125, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the two divs and the fieldset opened by control509 and adds a line break. These tags
    ''' must pair with that opening literal, or the page markup nests incorrectly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control512() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            </div>" &
            vbCrLf & "                                        </div>" &
            vbCrLf & "                                    </fieldset>" &
            vbCrLf & "                                    <br />" &
            vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 77991, 227, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the ScramblePad section inside a div stored in ScramblePadSettings. Its children
    ''' alternate static HTML with the PIN box, the generate button and the length label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlScramblePadSettings() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.ScramblePadSettings = ctrl
        ctrl.ID = "ScramblePadSettings"
        ' The section starts visible through an inline display: block style on the div.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: block;")
        ' The opening literal is built before the other children so it can be added first.
        Dim introLiteral As System.Web.UI.LiteralControl = Me.__BuildControl__control509()
        Dim pinTextBox As System.Web.UI.WebControls.TextBox
        Dim spacerLiteral As System.Web.UI.LiteralControl
        Dim generateButton As System.Web.UI.WebControls.ImageButton
        Dim indentLiteral As System.Web.UI.LiteralControl
        Dim minLengthLabel As System.Web.UI.WebControls.Label
        Dim closingLiteral As System.Web.UI.LiteralControl
        ' Adding through IParserAccessor.AddParsedSubObject appends each child to the div's
        ' Controls collection in call order. Each build-then-add pair below therefore fixes render
        ' order, and swapping two pairs swaps those elements in the output.
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(introLiteral)
        pinTextBox = Me.__BuildControlScramblePadPin()
        parser.AddParsedSubObject(pinTextBox)
        spacerLiteral = Me.__BuildControl__control510()
        parser.AddParsedSubObject(spacerLiteral)
        generateButton = Me.__BuildControlGeneratePinButton()
        parser.AddParsedSubObject(generateButton)
        indentLiteral = Me.__BuildControl__control511()
        parser.AddParsedSubObject(indentLiteral)
        minLengthLabel = Me.__BuildControlScramblePadMinPinLength()
        parser.AddParsedSubObject(minLengthLabel)
        closingLiteral = Me.__BuildControl__control512()
        ' The closing literal is added last, so the fieldset opened by the first child encloses
        ' every control added in between.
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 76798, 1426, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Blank lines between the ScramblePad fieldset and the One-Time Password fieldset.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control513() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 78224, 36, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens the One-Time Password fieldset and a three-column table. The first row's caption cell
    ''' is complete, and its value cell is left open for the token type combo box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control514() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                    <fieldset style=""width: 900px; height: 100%;"">" &
            vbCrLf & "                                    <legend>One-Time Password Settings</legend>" &
            vbCrLf & "                                        <div style=""padding: 10px;"">" &
            vbCrLf & "                                            Select which type of One-Time Password authentication method you will use, and various settings as appropriate - these settings are only applicable if the One-Time Password Authentication option has been applied to your account." &
            vbCrLf & "                                            <br /><br />" &
            vbCrLf & vbCrLf & "                                            <table style=""padding: 0px; border: 0px;"">" &
            vbCrLf & "                                                <tr>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px;""><strong>Token Type:</strong></td>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px;"">" &
            vbCrLf & "                                                         ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 78333, 1123, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' First token type choice, value "0".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control516() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Time-Based"
        ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 79724, 55, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Second token type choice, value "1".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control517() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Counter-Based"
        ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 79841, 58, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Third token type choice, value "2".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control518() As Telerik.Web.UI.RadComboBoxItem
        Dim ctrl As Telerik.Web.UI.RadComboBoxItem = New Telerik.Web.UI.RadComboBoxItem()
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.Text = "Google Authenticator compatible"
        ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80013, 76, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the three token types in order. Each item's position equals its numeric Value: index 0
    ''' holds "0", index 1 holds "1", and index 2 holds "2"; reordering the Add calls breaks that
    ''' match.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control515(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        Dim timeBasedItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control516()
        __ctrl.Add(timeBasedItem)
        Dim counterBasedItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control517()
        __ctrl.Add(counterBasedItem)
        Dim googleItem As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control518()
        __ctrl.Add(googleItem)
    End Sub

    ''' <summary>
    ''' Builds the token type combo box, stores it in OTPType, and fills it with the three choices.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOTPType() As Telerik.Web.UI.RadComboBox
        Dim ctrl As Telerik.Web.UI.RadComboBox = New Telerik.Web.UI.RadComboBox()
        Me.OTPType = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OTPType"
        ctrl.Skin = "Metro"
        ctrl.CausesValidation = False
        ' Changing the token type posts back at once. Because CausesValidation is False, that
        ' postback goes through even when other fields are invalid.
        ctrl.AutoPostBack = True
        ctrl.Width = New System.Web.UI.WebControls.Unit(155.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' The closed box is 155 pixels wide but the opened list is 220 pixels, leaving room for
        ' the longest item text without widening the box in its table cell.
        ctrl.DropDownWidth = New System.Web.UI.WebControls.Unit(220.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control515(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 79456, 779, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the token type cell and row, then opens the Time Step row with its value cell left
    ''' open for the time step box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control519() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" &
            vbCrLf & "                                                </tr>" &
            vbCrLf & "                                                <tr>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px;""><strong>Time Step:</strong></td>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px;"">" &
            vbCrLf & "                                                         ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80235, 579, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the time step text box stored in TOTPTimeStep; the hint literal that follows suggests
    ''' 30 or 60 seconds.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTOTPTimeStep() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.TOTPTimeStep = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TOTPTimeStep"
        ' MaxLength renders as the input's maxlength attribute, which limits typing in the
        ' browser. The posted value is not checked against it on the server.
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(151.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80814, 98, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes the time step hint, closes that row, and opens the Token Clock Drift row with its
    ''' value cell left open.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control520() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" Generally 30 or 60 seconds" &
            vbCrLf & "                                                    </td>" &
            vbCrLf & "                                                </tr>" &
            vbCrLf & "                                                <tr>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px;""><strong>Token Clock Drift:</strong></td>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px;"">" &
            vbCrLf & "                                                         ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 80912, 614, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the clock drift text box stored in TOTPClockDrift, with the same 151-pixel width and
    ''' 100-character limit as the time step box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTOTPClockDrift() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.TOTPClockDrift = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "TOTPClockDrift"
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(151.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81526, 100, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes the drift hint, closes that row, and opens the Counter row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control521() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" How many seconds your token has drifted over time" &
            vbCrLf & "                                                    </td>" &
            vbCrLf & "                                                </tr>" &
            vbCrLf & "                                                <tr>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px;""><strong>Counter:</strong></td>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px;"">" &
            vbCrLf & "                                                         ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 81626, 627, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the counter text box stored in HOTPUserCounter. As a plain text box it accepts any
    ''' characters, so any numeric parsing falls to whatever reads its Text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHOTPUserCounter() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.HOTPUserCounter = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HOTPUserCounter"
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(151.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82253, 101, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes the counter hint, closes that row, and opens the HOTP Digits row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control522() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" What the current Counter is for your token" &
            vbCrLf & "                                                    </td>" &
            vbCrLf & "                                                </tr>" &
            vbCrLf & "                                                <tr>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px;""><strong>HOTP Digits:</strong></td>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px; width: 3px;""></td>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; height: 20px;"">" &
            vbCrLf & "                                                         ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82354, 624, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the digit count text box stored in HOTPOTPDigits; the hint after it suggests 6 or 8
    ''' digits for counter-based tokens.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlHOTPOTPDigits() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.HOTPOTPDigits = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "HOTPOTPDigits"
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(151.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 82978, 99, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Writes the digits hint, then closes the last row and the settings table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control523() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" Generally 6 or 8 digits (for Counter-Based authentication)" &
            vbCrLf & "                                                    </td>" &
            vbCrLf & "                                                </tr>" &
            vbCrLf & "                                            </table>" &
            vbCrLf & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83077, 275, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens a separate borderless table whose first cell has a fixed 118-pixel width; that cell is
    ''' left open for the caption label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control524() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                <table style=""padding-top: 2px; border: 0px;"">" &
            vbCrLf & "                                                <tr>" &
            vbCrLf & "                                                    <td style=""width:118px; vertical-align: top;"">" &
            vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83387, 308, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the bold caption Label10 for the OTPHidden block. Label9, built later, shows the same
    ''' text in its own field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel10() As System.Web.UI.WebControls.Label
        Dim ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        Me.Label10 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label10"
        ctrl.Font.Bold = True
        ctrl.Text = "Secret Key: "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83695, 88, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the caption cell and opens a vertically centred cell for the saved notice and the
    ''' Clear button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control525() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" &
            vbCrLf & "                                                    <td style=""vertical-align: middle;"">" &
            vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83783, 207, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds Label12, a red notice that the secret key has been saved.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel12() As System.Web.UI.WebControls.Label
        Dim ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        Me.Label12 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label12"
        ' ForeColor is assigned after ApplyStyleSheetSkin, so the red colour overrides any colour
        ' from the skin.
        ctrl.ForeColor = System.Drawing.Color.Red
        ctrl.Text = "Secret Key saved to database"
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83990, 103, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' A space and a non-breaking space between the saved notice and the Clear button.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control526() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" &nbsp;" &
            vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84093, 65, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Clear button, stored in ClearOTPSecretButton2, for clearing the secret key.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlClearOTPSecretButton2() As Telerik.Web.UI.RadButton
        Dim ctrl As Telerik.Web.UI.RadButton = New Telerik.Web.UI.RadButton()
        Me.ClearOTPSecretButton2 = ctrl
        ' SkinID is set before ApplyStyleSheetSkin because that call looks up the skin entry by
        ' the SkinID current at that moment.
        ctrl.SkinID = "Metro"
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "ClearOTPSecretButton2"
        ctrl.Text = "Clear"
        ctrl.ToolTip = "Click to clear your Secret Key"
        ' A negative top margin shifts the button 2 pixels up from its normal position in the
        ' cell.
        CType(ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: -2px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84158, 176, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Closes the cell, row and table opened by control524.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control527() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                                    </td>" &
            vbCrLf & "                                                </tr>" &
            vbCrLf & "                                            </table>" &
            vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84334, 214, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Assembles the OTPHidden div from the table opening, caption, cell break, saved notice,
    ''' spacer, Clear button and table closing. Each child is added right after it is built, so they
    ''' render in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOTPHidden() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' No style or Visible setting is applied to this div here, so it renders as a normal
        ' visible block.
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.OTPHidden = ctrl
        ctrl.ID = "OTPHidden"
        Dim tableStartLiteral As System.Web.UI.LiteralControl = Me.__BuildControl__control524()
        Dim secretKeyLabel As System.Web.UI.WebControls.Label
        Dim cellLiteral As System.Web.UI.LiteralControl
        Dim savedLabel As System.Web.UI.WebControls.Label
        Dim spacerLiteral As System.Web.UI.LiteralControl
        Dim clearButton As Telerik.Web.UI.RadButton
        Dim tableEndLiteral As System.Web.UI.LiteralControl
        ' Same child-adding pattern as ScramblePadSettings: the order of AddParsedSubObject calls
        ' is the render order.
        Dim parser As System.Web.UI.IParserAccessor = CType(ctrl, System.Web.UI.IParserAccessor)
        parser.AddParsedSubObject(tableStartLiteral)
        secretKeyLabel = Me.__BuildControlLabel10()
        parser.AddParsedSubObject(secretKeyLabel)
        cellLiteral = Me.__BuildControl__control525()
        parser.AddParsedSubObject(cellLiteral)
        savedLabel = Me.__BuildControlLabel12()
        parser.AddParsedSubObject(savedLabel)
        spacerLiteral = Me.__BuildControl__control526()
        parser.AddParsedSubObject(spacerLiteral)
        clearButton = Me.__BuildControlClearOTPSecretButton2()
        parser.AddParsedSubObject(clearButton)
        tableEndLiteral = Me.__BuildControl__control527()
        ' The table-closing literal must stay last so the table opened by the first child encloses
        ' the labels and the button.
        parser.AddParsedSubObject(tableEndLiteral)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 83352, 1202, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' A line break and indentation after the OTPHidden block.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control528() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84554, 46, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Opens another borderless table with no cell padding or spacing; its first cell has 10 pixels
    ''' of top padding and is left open.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control529() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(vbCrLf & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" &
            vbCrLf & "                                                <tr>" &
            vbCrLf & "                                                    <td style=""vertical-align: top; padding-top: 10px;"">" &
            vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84636, 314, True})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds Label9, a second bold caption with the same text as Label10, stored in its own field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel9() As System.Web.UI.WebControls.Label
        Dim ctrl As System.Web.UI.WebControls.Label = New System.Web.UI.WebControls.Label()
        Me.Label9 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Label9"
        ctrl.Font.Bold = True
        ctrl.Text = "Secret Key: "
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 84950, 87, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the secret key text box stored in OTPSecretKey, 300 pixels wide. Unlike the other OTP
    ''' boxes, it sets no MaxLength and no initial Text, so it renders without a maxlength
    ''' attribute.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlOTPSecretKey() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox = New System.Web.UI.WebControls.TextBox()
        Me.OTPSecretKey = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "OTPSecretKey"
        ctrl.Width = New System.Web.UI.WebControls.Unit(300.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85037, 74, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' A space and a non-breaking space followed by indentation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control530() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl = New System.Web.UI.LiteralControl(" &nbsp;" &
            vbCrLf & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 85111, 65, True})
        Return ctrl
    End Function

End Class
End Namespace
