Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    '''<summary>
    '''Control BuildControlMobileMaxRecords.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileMaxRecords() As System.Web.UI.WebControls.TextBox
        ' Builds the text box for the mobile maximum-records value and stores it in the page's
        ' MobileMaxRecords field before styling it, so page code reaches this same instance.
        ' MaxLength 100 caps how many characters the browser lets the user type, not the size of
        ' the number. Nothing here limits the box to digits, so any code that reads Text has to
        ' handle non-numeric input.
        Dim ctrl As System.Web.UI.WebControls.TextBox
        ctrl = New System.Web.UI.WebControls.TextBox
        Me.MobileMaxRecords = ctrl
        ' The skin is applied before ID and the explicit properties are set, so the values set
        ' below override whatever the theme skin sets for the same properties.
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileMaxRecords"
        ctrl.MaxLength = 100
        ctrl.Width = New System.Web.UI.WebControls.Unit(170, System.Web.UI.WebControls.UnitType.Pixel)
        ' Hands the new control and a fixed array of values to the page's trace hook. Every
        ' builder in this class makes this call just before returning.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108885, 94, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control613.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control613() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Static markup that ends the max-records block and opens the padding div for the pin
        ' section. That div stays open until the closing markup from __control616, so the two
        ' literals must stay in this order inside the page view.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                <br /><br /><br />" & vbCrLf & vbCrLf & "                                <strong>Mobile Pin Number:</strong>" & vbCrLf & "                                <div style=""padding-top: 5px;"">" & vbCrLf & "                                    ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 108979, 226, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control BuildControlMobileAccessPin.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileAccessPin() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox
        ctrl = New System.Web.UI.WebControls.TextBox
        ' The field is set to the new instance before anything else, so page code that reads or
        ' writes MobileAccessPin acts on the control that actually renders.
        Me.MobileAccessPin = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAccessPin"
        ' Visible True means the pin box renders by default. Code that hides it must set Visible
        ' False after this builder has run.
        ctrl.Visible = True
        ctrl.Width = New System.Web.UI.WebControls.Unit(90, System.Web.UI.WebControls.UnitType.Pixel)
        ' The pin box starts empty each time the tree is built. On a postback the standard TextBox
        ' loading of post data and view state can fill it again after construction.
        ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109205, 99, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control614.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control614() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' A single non-breaking space that keeps the pin box and the generate button apart on the
        ' same line.
        ctrl = New System.Web.UI.LiteralControl("&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109304, 6, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control BuildControlGenerateMobilePinButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlGenerateMobilePinButton() As System.Web.UI.WebControls.ImageButton
        Dim ctrl As System.Web.UI.WebControls.ImageButton
        ctrl = New System.Web.UI.WebControls.ImageButton
        ' The image button that requests a new pin. It is reached through the
        ' GenerateMobilePinButton field, which is where page code attaches any click handling.
        Me.GenerateMobilePinButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "GenerateMobilePinButton"
        ctrl.ImageUrl = "~/images/generatepassword.png"
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsMiddle
        ' An empty OnClientClick adds no script before the postback, so a click submits the form
        ' straight away.
        ctrl.OnClientClick = ""
        ' The tooltip promises that the pin is saved as soon as it is generated. This builder only
        ' sets the text; nothing here does the saving.
        ctrl.ToolTip = "Click to generate a new Mobile Pin Number - this will be saved as soon as you" & _
            " generate the pin."
        ' TabIndex is a Short property, so the literal 101 is converted explicitly. The value sets
        ' where the button falls in the keyboard tab order.
        ctrl.TabIndex = CType(101, Short)
        ' CausesValidation False lets the button post back without running the page's validators.
        ' Generating a pin therefore works even while other fields on the page would fail
        ' validation.
        ctrl.CausesValidation = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109310, 290, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control615.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control615() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Whitespace only, between the generate button and the minimum-length label. It has no
        ' effect on layout beyond a single collapsed space in HTML.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109600, 17, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control BuildControlMobileAccessPinCodeLength.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileAccessPinCodeLength() As System.Web.UI.WebControls.Label
        Dim ctrl As System.Web.UI.WebControls.Label
        ctrl = New System.Web.UI.WebControls.Label
        ' The label is stored in the MobileAccessPinCodeLength field so page code can change its
        ' text after construction.
        Me.MobileAccessPinCodeLength = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAccessPinCodeLength"
        ' The initial text has no number between the colon and the parenthesis. It renders exactly
        ' like this unless Text is assigned later.
        ctrl.Text = "(Minimum length is : )"
        ' Adding the style through Attributes writes it as a raw style attribute on the rendered
        ' span. It sits alongside any styling that comes from the skin.
        ctrl.Attributes.Add("style", "padding-left: 10px;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109617, 127, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control616.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control616() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Closes the padding div opened by __control613 and then one more enclosing div, ending
        ' the mobile access markup. Moving this literal or removing it would leave those divs
        ' unbalanced in the output.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                                <br />" & vbCrLf & "                            </div>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109744, 142, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control BuildControlMobileAccessPage.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlMobileAccessPage() As Telerik.Web.UI.RadPageView
        ' Builds the mobile access tab page. Each child builder is called and its result is
        ' appended in turn, so the order of the calls below is exactly the order in which the
        ' children render.
        Dim ctrl As Telerik.Web.UI.RadPageView
        ctrl = New Telerik.Web.UI.RadPageView
        Me.MobileAccessPage = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "MobileAccessPage"
        ' The first child is built before the parser accessor is obtained. It is still appended
        ' first, so the render order is not affected.
        Dim __parsedTemplateList614 As System.Web.UI.Control
        __parsedTemplateList614 = Me.__BuildControl__control601
        ' Each local is typed to the return type of the builder that fills it. Only the names with
        ' a builder call behind them become fields that page code can reach.
        Dim __parsedTemplateList615 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parsedTemplateList616 As System.Web.UI.Control
        Dim __parsedTemplateList617 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parsedTemplateList618 As System.Web.UI.Control
        Dim __parsedTemplateList619 As System.Web.UI.WebControls.Image
        Dim __parsedTemplateList620 As System.Web.UI.Control
        Dim __parsedTemplateList621 As System.Web.UI.WebControls.RadioButtonList
        Dim __parsedTemplateList622 As System.Web.UI.Control
        Dim __parsedTemplateList623 As System.Web.UI.WebControls.Image
        Dim __parsedTemplateList624 As System.Web.UI.Control
        Dim __parsedTemplateList625 As System.Web.UI.WebControls.TextBox
        Dim __parsedTemplateList626 As System.Web.UI.Control
        Dim __parsedTemplateList627 As System.Web.UI.WebControls.TextBox
        Dim __parsedTemplateList628 As System.Web.UI.Control
        Dim __parsedTemplateList629 As System.Web.UI.WebControls.ImageButton
        Dim __parsedTemplateList630 As System.Web.UI.Control
        Dim __parsedTemplateList631 As System.Web.UI.WebControls.Label
        Dim __parsedTemplateList632 As System.Web.UI.Control
        Dim __ctrl As System.Web.UI.IParserAccessor
        ' Children are added through IParserAccessor.AddParsedSubObject, the same path the page
        ' parser uses for markup children. This puts them into the RadPageView's control
        ' collection.
        __ctrl = CType(ctrl, System.Web.UI.IParserAccessor)
        __ctrl.AddParsedSubObject(__parsedTemplateList614)
        ' The enabled and disabled div builders are appended one after the other, with a literal
        ' between them. Both always join the tree, and their own builders decide which of them
        ' renders.
        __parsedTemplateList615 = Me.__BuildControlMobileAccessEnabledDIV
        __ctrl.AddParsedSubObject(__parsedTemplateList615)
        __parsedTemplateList616 = Me.__BuildControl__control603
        __ctrl.AddParsedSubObject(__parsedTemplateList616)
        __parsedTemplateList617 = Me.__BuildControlMobileAccessDisabledDIV
        __ctrl.AddParsedSubObject(__parsedTemplateList617)
        __parsedTemplateList618 = Me.__BuildControl__control606
        __ctrl.AddParsedSubObject(__parsedTemplateList618)
        __parsedTemplateList619 = Me.__BuildControlMobileHomePageAlert
        __ctrl.AddParsedSubObject(__parsedTemplateList619)
        __parsedTemplateList620 = Me.__BuildControl__control607
        __ctrl.AddParsedSubObject(__parsedTemplateList620)
        __parsedTemplateList621 = Me.__BuildControlMobileHomePage
        __ctrl.AddParsedSubObject(__parsedTemplateList621)
        __parsedTemplateList622 = Me.__BuildControl__control611
        __ctrl.AddParsedSubObject(__parsedTemplateList622)
        __parsedTemplateList623 = Me.__BuildControlMobileMaxRecordsAlert
        __ctrl.AddParsedSubObject(__parsedTemplateList623)
        __parsedTemplateList624 = Me.__BuildControl__control612
        __ctrl.AddParsedSubObject(__parsedTemplateList624)
        ' From this point the calls follow the markup order: the max-records box, the literal that
        ' opens the pin div, the pin box, a space, the generate button, whitespace, the length
        ' label, and the literal that closes the divs.
        __parsedTemplateList625 = Me.__BuildControlMobileMaxRecords
        __ctrl.AddParsedSubObject(__parsedTemplateList625)
        __parsedTemplateList626 = Me.__BuildControl__control613
        __ctrl.AddParsedSubObject(__parsedTemplateList626)
        __parsedTemplateList627 = Me.__BuildControlMobileAccessPin
        __ctrl.AddParsedSubObject(__parsedTemplateList627)
        __parsedTemplateList628 = Me.__BuildControl__control614
        __ctrl.AddParsedSubObject(__parsedTemplateList628)
        __parsedTemplateList629 = Me.__BuildControlGenerateMobilePinButton
        __ctrl.AddParsedSubObject(__parsedTemplateList629)
        __parsedTemplateList630 = Me.__BuildControl__control615
        __ctrl.AddParsedSubObject(__parsedTemplateList630)
        __parsedTemplateList631 = Me.__BuildControlMobileAccessPinCodeLength
        __ctrl.AddParsedSubObject(__parsedTemplateList631)
        __parsedTemplateList632 = Me.__BuildControl__control616
        __ctrl.AddParsedSubObject(__parsedTemplateList632)
        ' The page view is passed to the trace hook only after all of its children have been
        ' appended.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 106773, 3135, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control617.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control617() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Static markup made mostly of HTML comments that mark where one tab ends and the next
        ' begins. These comments are sent to the browser as part of the page.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                    <!-- End of Mobile Access Options Tab -->" & vbCrLf & vbCrLf & "                    <!-- Beginning of Browser Extension Tab -->" & vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 109908, 160, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control618.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control618() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Opens the padding div for the browser extension tab's content. Matching which literal
        ' closes it means following the later literals in order.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                            <div style=""padding: 15px;"">" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110130, 92, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control619.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control619() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Instruction text shown inside Div1. It is plain markup, so any HTML in it, such as the
        ' line breaks, is sent unencoded.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                Please specify settings as appropriate below for the Pa" & _
            "sswordstate Browser extensions. Once your extension is installed, all you need to" & _
            " do is login to Passwordstate, and the extension will auto-configure itself.<br /" & _
            "><br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110267, 292, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control BuildControlDiv1.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlDiv1() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ' HtmlGenericControl with tag "div" renders as a server-side div. Storing it in the Div1
        ' field lets page code toggle it or add to it.
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.Div1 = ctrl
        ctrl.ID = "Div1"
        ' Visible True renders the div and its single instruction literal. Setting it False later
        ' hides both together.
        ctrl.Visible = True
        Dim __parsedTemplateList634 As System.Web.UI.Control
        __parsedTemplateList634 = Me.__BuildControl__control619
        Dim __ctrl As System.Web.UI.IParserAccessor
        __ctrl = CType(ctrl, System.Web.UI.IParserAccessor)
        ' The instruction literal is the div's only child, so the div renders just that text.
        __ctrl.AddParsedSubObject(__parsedTemplateList634)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110222, 343, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control620.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control620() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Opens the logout-settings fieldset, its legend and an inner div, then writes the prompt
        ' for the close-browser option. The fieldset and the inner div are closed later by the
        ' markup in __control628.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                " & vbCrLf & "                                " & vbCrLf & "                                <fieldset style=""padding-left: 7px; padding-bottom: 10px;"">" & vbCrLf & "                                <legend>Extension Logout Settings</legend>" & vbCrLf & "                                <div style=""padding: 15px;"">" & vbCrLf & "                                        Please specify settings below for automatically logging out of your B" & _
            "rowser Extension.&nbsp;" & vbCrLf & "                                        <br /><br />" & vbCrLf & "                                        <strong>Automatically log out of t" & _
            "he Browser Extension when you close the browser:</strong><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 110565, 668, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control622.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control622() As System.Web.UI.WebControls.ListItem
        Dim ctrl As System.Web.UI.WebControls.ListItem
        ctrl = New System.Web.UI.WebControls.ListItem
        ' The value is the string "True", not a Boolean. Reading SelectedValue gives that string,
        ' which Boolean.Parse accepts without changes.
        ctrl.Value = "True"
        ctrl.Text = "Yes"
        Return ctrl
    End Function

    '''<summary>
    '''Control __control623.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control623() As System.Web.UI.WebControls.ListItem
        ' The "No" choice, with the value string "False". Neither item is marked Selected here, so
        ' the list starts with nothing chosen until code selects a value.
        Dim ctrl As System.Web.UI.WebControls.ListItem
        ctrl = New System.Web.UI.WebControls.ListItem
        ctrl.Value = "False"
        ctrl.Text = "No"
        Return ctrl
    End Function

    ''' <summary>
    ''' Fills the radio list's item collection passed in by the caller. Yes is added first and No
    ''' second, so Yes takes index 0 and renders on the left in the horizontal layout.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control621(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim listItem As System.Web.UI.WebControls.ListItem
        listItem = Me.__BuildControl__control622
        __ctrl.Add(listItem)
        listItem = Me.__BuildControl__control623
        __ctrl.Add(listItem)
    End Sub

    '''<summary>
    '''Control BuildControlBEAutoLogoutAfterClose.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlBEAutoLogoutAfterClose() As System.Web.UI.WebControls.RadioButtonList
        Dim ctrl As System.Web.UI.WebControls.RadioButtonList
        ctrl = New System.Web.UI.WebControls.RadioButtonList
        ' The radio list for logging out when the browser is closed. It is reachable through the
        ' BEAutoLogoutAfterClose field.
        Me.BEAutoLogoutAfterClose = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BEAutoLogoutAfterClose"
        ' Horizontal repeat direction lays the Yes and No choices out side by side on one row.
        ctrl.RepeatDirection = System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' AutoPostBack False means changing the choice does not submit the form. The selection
        ' only reaches the server with the next postback made by another control.
        ctrl.AutoPostBack = False
        ' The items are added after the other properties are set, by passing the list's own Items
        ' collection to the helper that fills it.
        __BuildControl__control621(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111233, 360, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control624.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control624() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' The prompt for the idle-timeout field. It ends with a line break so the text box below
        ' it starts on its own line.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                        <br />" & vbCrLf & "                                        <strong>Automatic" & _
            "ally log out of the Browser Extension when the browser has been idle for (x) minu" & _
            "tes:</strong><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111593, 251, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control BuildControlBEAutoLogoutIdle.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlBEAutoLogoutIdle() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox
        ctrl = New System.Web.UI.WebControls.TextBox
        ' The idle-minutes box is free text with MaxLength 1000 and no digit restriction.
        ' Converting Text to a number has to handle empty or non-numeric input.
        Me.BEAutoLogoutIdle = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "BEAutoLogoutIdle"
        ctrl.Width = New System.Web.UI.WebControls.Unit(330, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 1000
        ' No automatic postback, so the value is only read when some other control submits the
        ' form.
        ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111844, 116, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control625.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control625() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' The hint that 0 turns the idle logout off is display text only. Nothing in this builder
        ' enforces or checks that meaning.
        ctrl = New System.Web.UI.LiteralControl(" (Setting to 0 disables this feature)  " & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 111960, 81, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control626.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control626() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' A line break that begins the content of the system-settings notice div.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                            <br />" & vbCrLf & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112111, 98, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control BuildControlImage5.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlImage5() As System.Web.UI.WebControls.Image
        Dim ctrl As System.Web.UI.WebControls.Image
        ctrl = New System.Web.UI.WebControls.Image
        ' The warning icon shown inside the system-settings notice. It is stored in the Image5
        ' field.
        Me.Image5 = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "Image5"
        ctrl.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom lines the icon's bottom up with the bottom of the line, so the 16-pixel icon
        ' sits level with the notice text.
        ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112209, 99, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control627.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control627() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' The notice text is static markup. It only becomes visible when its parent div is made
        ' visible.
        ctrl = New System.Web.UI.LiteralControl(" Some settings here have by configured by your Passwordstate Security " & _
                "Administrator(s)" & vbCrLf & "                                         ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112308, 129, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control BuildControlBrowserSystemSettingsApplied.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlBrowserSystemSettingsApplied() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The div that holds the notice about settings applied by an administrator. It is
        ' reachable through the BrowserSystemSettingsApplied field.
        Me.BrowserSystemSettingsApplied = ctrl
        ctrl.ID = "BrowserSystemSettingsApplied"
        ' Visible False stops the div and all three of its children from rendering, although they
        ' still exist in the control tree. Page code has to set Visible True to show the notice.
        ctrl.Visible = False
        Dim __parsedTemplateList635 As System.Web.UI.Control
        __parsedTemplateList635 = Me.__BuildControl__control626
        Dim __parsedTemplateList636 As System.Web.UI.WebControls.Image
        Dim __parsedTemplateList637 As System.Web.UI.Control
        Dim __ctrl As System.Web.UI.IParserAccessor
        __ctrl = CType(ctrl, System.Web.UI.IParserAccessor)
        ' Children are appended as line break, icon, then notice text, which is the order they
        ' render in.
        __ctrl.AddParsedSubObject(__parsedTemplateList635)
        __parsedTemplateList636 = Me.__BuildControlImage5
        __ctrl.AddParsedSubObject(__parsedTemplateList636)
        __parsedTemplateList637 = Me.__BuildControl__control627
        __ctrl.AddParsedSubObject(__parsedTemplateList637)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112041, 402, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control628.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control628() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Closes the inner div and the logout-settings fieldset opened by __control620. It then
        ' opens the ignored-URLs fieldset and writes its instructions.
        ctrl = New System.Web.UI.LiteralControl("                                      " & vbCrLf & "                                    </div>" & vbCrLf & "          " & _
                "                      </fieldset>" & vbCrLf & "                                <br />" & vbCrLf & "                     " & _
                "           " & vbCrLf & "                                <fieldset style=""padding-left: 7px; paddi" & _
                "ng-bottom: 10px;"">" & vbCrLf & "                                <legend>Ignored URLs</legend>" & vbCrLf & "                                     " & _
                "You can ignore certain URLs from prompting to save login credentials by adding" & _
                " them below.<br /><br />" & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112443, 540, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control BuildControlURL.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlURL() As System.Web.UI.WebControls.TextBox
        Dim ctrl As System.Web.UI.WebControls.TextBox
        ctrl = New System.Web.UI.WebControls.TextBox
        ' The box for entering a URL to ignore. It is free text with MaxLength 1000, and this
        ' builder does not check its format.
        Me.URL = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "URL"
        ctrl.Width = New System.Web.UI.WebControls.Unit(330, System.Web.UI.WebControls.UnitType.Pixel)
        ctrl.MaxLength = 1000
        ctrl.AutoPostBack = False
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 112983, 103, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control629.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control629() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Whitespace between the URL box and the Add link.
        ctrl = New System.Web.UI.LiteralControl(" " & vbCrLf & "                                        ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113086, 43, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control630.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control630() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' The visible caption of the Add link. It is supplied as a child literal instead of
        ' through the Text property.
        ctrl = New System.Web.UI.LiteralControl("Add")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113219, 3, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control BuildControlAddButton.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlAddButton() As System.Web.UI.WebControls.LinkButton
        Dim ctrl As System.Web.UI.WebControls.LinkButton
        ctrl = New System.Web.UI.WebControls.LinkButton
        ' The link that adds the entered URL. It is reachable through the AddButton field, where
        ' page code attaches click handling.
        Me.AddButton = ctrl
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.ID = "AddButton"
        ctrl.CssClass = "stLink2"
        ' CausesValidation False lets Add post back even when other validators on the page would
        ' fail.
        ctrl.CausesValidation = False
        Dim __parsedTemplateList638 As System.Web.UI.Control
        __parsedTemplateList638 = Me.__BuildControl__control630
        Dim __ctrl As System.Web.UI.IParserAccessor
        __ctrl = CType(ctrl, System.Web.UI.IParserAccessor)
        ' Because the caption is a parsed child control, the LinkButton renders this literal as
        ' its content. Changing the caption means changing __control630, not Text.
        __ctrl.AddParsedSubObject(__parsedTemplateList638)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113129, 110, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control631.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control631() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Help text under the URL box showing the expected form, which is a base host name without
        ' a path.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                        <br />" & vbCrLf & "                    " & _
                    "                    Enter the base URL here e.g. mypasswordstate.domain.co" & _
                    "m" & vbCrLf & "                                        <br /><br />" & vbCrLf & vbCrLf & "                         " & _
                    "               ")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 113239, 243, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control636.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control636() As System.Web.UI.DataBoundLiteralControl
        Dim ctrl As System.Web.UI.DataBoundLiteralControl
        ' Creates a literal with one static slot and one data-bound slot. Only data-bound slot 0
        ' is filled, by the DataBinding handler attached below.
        ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        ' Setting TemplateControl to the page makes the handler's Eval call run against the page's
        ' current data-binding context.
        ctrl.TemplateControl = Me
        ' The handler runs each time this literal is data-bound, which happens once for each grid
        ' row that instantiates the column's template.
        AddHandler ctrl.DataBinding, AddressOf Me.__DataBind__control636
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114235, 22, False})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control636.DataBinding.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control636(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl
        ' The sender is the literal that raised DataBinding, so each row writes into its own
        ' instance.
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' Eval reads SettingID from the data item currently being bound. Convert.ToString turns
        ' Nothing or DBNull into an empty string, so a row with no SettingID renders nothing
        ' instead of throwing. For example, a SettingID of 12 becomes the text "12".
        target.SetDataBoundString(0, System.Convert.ToString(Me.Eval("SettingID"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' The item template's build method, called with the cell container each time a grid row is
    ''' created. It builds a fresh data-bound literal on every call, so rows never share one
    ''' instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control635(ByVal __ctrl As System.Web.UI.Control)
        Dim __parsedTemplateList639 As System.Web.UI.DataBoundLiteralControl
        __parsedTemplateList639 = Me.__BuildControl__control636
        Dim __parser As System.Web.UI.IParserAccessor
        __parser = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The literal is added through the container's parser accessor, which makes it the cell's
        ' only child.
        __parser.AddParsedSubObject(__parsedTemplateList639)
    End Sub

    ''' <summary>
    ''' Receives the column's ItemStyle and changes nothing, so the column keeps its default item
    ''' style.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control637(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)
    End Sub

    '''<summary>
    '''Control __control634.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control634() As Telerik.Web.UI.GridTemplateColumn
        ' Builds the hidden SettingID column of the ignored-URLs grid. DataField, UniqueName,
        ' SortExpression and HeaderText all use the same name, so code can find the column and its
        ' value under a single key.
        Dim ctrl As Telerik.Web.UI.GridTemplateColumn
        ctrl = New Telerik.Web.UI.GridTemplateColumn
        ' The template builder wraps __BuildControl__control635 as the per-row build method.
        ' Passing Nothing for the extract method means no values are read back out of the template
        ' for two-way binding.
        ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control635), Nothing)
        ctrl.DataField = "SettingID"
        ctrl.UniqueName = "SettingID"
        ctrl.SortExpression = "SettingID"
        ctrl.HeaderText = "SettingID"
        ' The column's data type is declared as Short. The displayed text still comes from
        ' Convert.ToString in the binding handler.
        ctrl.DataType = GetType(Short)
        ' Visible False hides the column from users, but rows still bind it, so each row's
        ' SettingID stays available to code that reads the grid.
        ctrl.Visible = False
        ' The ItemStyle is passed to the empty style builder after the other properties are set,
        ' which leaves it at its defaults.
        __BuildControl__control637(ctrl.ItemStyle)
        Return ctrl
    End Function

    '''<summary>
    '''Control __control640.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control640() As System.Web.UI.LiteralControl
        Dim ctrl As System.Web.UI.LiteralControl
        ' Whitespace inside a template. TemplateControl is set to the page so the literal belongs
        ' to the page like the other template content.
        ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                                ")
        ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 114754, 50, True})
        Return ctrl
    End Function

    '''<summary>
    '''Control __control645.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control645() As Telerik.Web.UI.RadMenuItem
        Dim ctrl As Telerik.Web.UI.RadMenuItem
        ' The Delete entry in a row's action menu. No click behaviour is set here, so any handling
        ' comes from code that processes the menu.
        ctrl = New Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)
        ctrl.FocusedCssClass = "BaseColor"
        ctrl.Text = "Delete"
        ctrl.ImageUrl = "~/images/black-delete-16.png"
        ' The pointer cursor is set through a raw style attribute, so the entry looks clickable
        ' whatever the skin provides.
        ctrl.Attributes.Add("style", "cursor: pointer;")
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115691, 130, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the single Delete entry to the child collection of the action menu's root item.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control644(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim radMenuItem As Telerik.Web.UI.RadMenuItem
        radMenuItem = Me.__BuildControl__control645
        __ctrl.Add(radMenuItem)
    End Sub

    '''<summary>
    '''Control __control643.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control643() As Telerik.Web.UI.RadMenuItem
        Dim ctrl As Telerik.Web.UI.RadMenuItem
        ' The root item of the row action menu. It shows only an icon and opens the child group
        ' that holds Delete.
        ctrl = New Telerik.Web.UI.RadMenuItem
        ctrl.ApplyStyleSheetSkin(Me)
        ' The offsets move the dropdown group 1 pixel right and 2 pixels down from where it would
        ' otherwise open relative to the root item.
        ctrl.GroupSettings.OffsetY = 2
        ctrl.GroupSettings.OffsetX = 1
        ' PostBack False means clicking the root item only expands the menu and never submits the
        ' form.
        ctrl.PostBack = False
        ctrl.Attributes.Add("style", "height:18px; margin-top: -2px; cursor: pointer;")
        ctrl.ImageUrl = "~/images/action3.png"
        ' Separate image URLs give the root icon a normal, a hovered and an expanded state. The
        ' expanded image shows while the Delete group is open.
        ctrl.HoveredImageUrl = "~/images/action3_hover.png"
        ctrl.ExpandedImageUrl = "~/images/action3_expanded.png"
        ' Child items are added after the root's own properties are set, by filling the root's
        ' Items collection.
        __BuildControl__control644(ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 115276, 703, False})
        Return ctrl
    End Function

    ''' <summary>
    ''' Adds the action menu root item to the menu item collection passed in by the caller, making
    ''' it the top level of the row menu.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control642(ByVal __ctrl As Telerik.Web.UI.RadMenuItemCollection)
        Dim radMenuItem As Telerik.Web.UI.RadMenuItem
        radMenuItem = Me.__BuildControl__control643
        __ctrl.Add(radMenuItem)
    End Sub

End Class
End Namespace
