Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    '''<summary>
    '''Control __BuildControlAuthAnvilSettings.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthAnvilSettings() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the AuthAnvilSettings block as a div whose children are, in order, the literal
        ' from __BuildControl__control568, the AuthAnvilUsername text box and the literal from
        ' __BuildControl__control569. The finished div is returned to the caller, which decides
        ' where it sits in the page. Because the method is marked DebuggerNonUserCode, the
        ' debugger steps over it rather than stopping inside.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The div is stored in the page's AuthAnvilSettings field before anything else is set, so
        ' page code can later reach this exact instance, for example to change its style. The
        ' field and the returned value are the same object.
        Me.AuthAnvilSettings = __ctrl
        ' Page code finds the control by the ID "AuthAnvilSettings" through FindControl, and its
        ' client id in the rendered markup is built from it. Renaming the ID breaks any lookup
        ' that uses the old string.
        __ctrl.ID = "AuthAnvilSettings"
        ' An inline display: block overrides stylesheet rules for display. The section therefore
        ' renders visible unless this attribute is changed on the server or in the browser.
        __ctrl.Attributes("style") = "display: block;"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control568()
        ' HtmlGenericControl implements IParserAccessor. AddParsedSubObject appends each child to
        ' the div's Controls collection, and children render in the order they were added. The
        ' literal, text box, literal sequence below is therefore the order the user sees.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The leading literal is added first, so its markup comes before the input.
        __parser.AddParsedSubObject(__ctrl1)
        ' The text box is built between the two literals, so the markup they carry surrounds the
        ' input in the output.
        Dim __ctrl2 As System.Web.UI.WebControls.TextBox = Me.__BuildControlAuthAnvilUsername()
        ' Adding the text box second places it after the leading markup. Swapping this call with
        ' the one above would render the input ahead of its heading.
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control569()
        ' The trailing literal is added last, so whatever it closes comes after the input.
        __parser.AddParsedSubObject(__ctrl3)
        ' Passes the div, a Nothing, two fixed integers and False to __PageInspector_SetTraceData.
        ' In this class the last entry is False for every div, text box, label and button, and
        ' True for every LiteralControl. A control added here should follow the same pattern.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 97367, 866, False})
        ' The caller receives the same instance that was just stored in the AuthAnvilSettings
        ' field.
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control570.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control570() As System.Web.UI.LiteralControl
        ' Holds only formatting between blocks: two CR LF pairs, written as ChrW(13) and ChrW(10),
        ' followed by indentation spaces.
        Dim __ctrl As System.Web.UI.LiteralControl
        ' The leading empty string concatenations add nothing to the value. In normal HTML flow
        ' this run of whitespace collapses, so editing it changes the page source but not the
        ' layout.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        ' True in the last position matches every other LiteralControl in this class.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98233, 36, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control571.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control571() As System.Web.UI.LiteralControl
        ' Opens the Duo Security Username section: a 900-pixel fieldset with its legend, then an
        ' inner div with 10-pixel padding, the prompt text and the bold "Duo Username:" caption.
        ' The div and the fieldset are left open. __BuildControl__control572 closes both after the
        ' text box, so the two literals must be edited as a pair or the page's tags will not
        ' balance.
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Each doubled quote inside the VB string produces a single quote in the output, giving,
        ' for example, style="width: 900px; height: 100%;". The ChrW(9) tabs and ChrW(13) ChrW(10)
        ' line breaks only shape the page source. The trailing &nbsp; keeps the caption from
        ' touching the input.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <fieldset style=""width: 900px; height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <legend>Duo Security Username</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Please specify your Duo Security Username value below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "                <strong>Duo Username:</strong>&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98338, 499, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlDuoUsername.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDuoUsername() As System.Web.UI.WebControls.TextBox
        ' Builds the single-line DuoUsername input that __BuildControlDuoSecuritySettings places
        ' between the opening and closing literals of the Duo section.
        Dim __ctrl As System.Web.UI.WebControls.TextBox
        __ctrl = New System.Web.UI.WebControls.TextBox
        ' The page's DuoUsername field refers to this instance. Page code reads and writes the
        ' entered value through it.
        Me.DuoUsername = __ctrl
        ' ApplyStyleSheetSkin(Me) applies the page's style sheet theme skin for TextBox. No SkinID
        ' is set, so the default TextBox skin is used. It runs before the explicit properties
        ' below, so the values set here override anything the skin sets.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID gives the name the posted value is sent under. Changing it means a value posted
        ' from a page rendered with the old ID no longer maps to this control.
        __ctrl.ID = "DuoUsername"
        ' True is already the default. Setting it to False would leave the input out of the output
        ' entirely, and no value would be posted for it.
        __ctrl.Visible = True
        ' The Unit of 200 with UnitType.Pixel renders as a width of 200px in the input's inline
        ' style.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(200, System.Web.UI.WebControls.UnitType.Pixel)
        ' Renders as maxlength="100", which limits what can be typed in the browser. The server
        ' receives whatever is posted, so a length rule on save cannot depend on this attribute
        ' alone.
        __ctrl.MaxLength = 100
        ' Posted form data is loaded into Text after the control tree is built. This empty value
        ' therefore shows only when nothing is posted and page code sets no other value.
        __ctrl.Text = ""
        ' False in the last position matches the other non-literal controls.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98837, 112, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control572.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control572() As System.Web.UI.LiteralControl
        ' Closes the Duo section.
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Emits the closing div and fieldset tags that pair with the open tags in
        ' __BuildControl__control571, then a br that puts a line of space before the next block.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98949, 175, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlDuoSecuritySettings.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDuoSecuritySettings() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the DuoSecuritySettings div with the same layout as the AuthAnvilSettings block:
        ' opening literal, DuoUsername input, closing literal.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' Stored in the DuoSecuritySettings field so page code can reach the whole Duo section,
        ' not just its input.
        Me.DuoSecuritySettings = __ctrl
        __ctrl.ID = "DuoSecuritySettings"
        ' Starts visible through the inline display: block, like the other section divs that set
        ' this attribute.
        __ctrl.Attributes("style") = "display: block;"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control571()
        ' The div is cast to IParserAccessor so the children can be appended with
        ' AddParsedSubObject. The order of the three calls below is the render order.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        ' The input is added between the literals so it renders inside the inner div of the
        ' fieldset.
        Dim __ctrl2 As System.Web.UI.WebControls.TextBox = Me.__BuildControlDuoUsername()
        __parser.AddParsedSubObject(__ctrl2)
        ' The closing literal must be added last. Adding it earlier would close the fieldset
        ' before the input and move the input outside it.
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control572()
        __parser.AddParsedSubObject(__ctrl3)
        ' Trace data for the container, with False as the last entry.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 98269, 861, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control573.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control573() As System.Web.UI.LiteralControl
        ' Another whitespace-only literal of two CR LF pairs and indentation. It does not change
        ' the rendered layout.
        Dim __ctrl As System.Web.UI.LiteralControl
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99130, 36, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control574.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control574() As System.Web.UI.LiteralControl
        ' Opens the SafeNet Username section, built the same way as the Duo section: a 900-pixel
        ' fieldset, its legend, a padded inner div, the prompt and the bold caption. The open div
        ' and fieldset are closed by __BuildControl__control575.
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Only the legend, prompt and caption text differ from __BuildControl__control571. Keeping
        ' the style strings identical keeps the sections the same width and padding.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <fieldset style=""width: 900px; height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <legend>SafeNet Username</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Please specify your SafeNet Username value below." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & Global.Microsoft.VisualBasic.ChrW(9) & "                <strong>SafeNet Username:</strong>&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99231, 493, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlSafeNetUserName.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSafeNetUserName() As System.Web.UI.WebControls.TextBox
        ' Builds the SafeNetUserName input with the same settings as DuoUsername: default skin,
        ' 200-pixel width, a 100-character browser limit and empty starting text.
        Dim __ctrl As System.Web.UI.WebControls.TextBox
        __ctrl = New System.Web.UI.WebControls.TextBox
        ' Page code reads the SafeNet username through the SafeNetUserName field, whose
        ' capitalisation differs from the other username fields.
        Me.SafeNetUserName = __ctrl
        ' The skin is applied before the explicit width and length below, so those values win over
        ' the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SafeNetUserName"
        __ctrl.Visible = True
        __ctrl.Width = New System.Web.UI.WebControls.Unit(200, System.Web.UI.WebControls.UnitType.Pixel)
        ' The 100-character limit is enforced only in the browser through the maxlength attribute.
        __ctrl.MaxLength = 100
        ' Empty unless posted data or page code supplies a value.
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99724, 116, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control575.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control575() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Closes the div and fieldset opened by __BuildControl__control574 and adds a br after the
        ' section.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99840, 175, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlSafeNetSettings.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSafeNetSettings() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the SafeNetSettings div from the SafeNet opening literal, the SafeNetUserName
        ' input and the closing literal, in that order.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The field gives page code access to the SafeNet section as a unit.
        Me.SafeNetSettings = __ctrl
        __ctrl.ID = "SafeNetSettings"
        ' Starts visible through the inline display: block.
        __ctrl.Attributes("style") = "display: block;"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control574()
        ' The children are appended through IParserAccessor, and the order of the calls fixes the
        ' render order.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        ' The input sits inside the fieldset because it is added between the opening and closing
        ' literals.
        Dim __ctrl2 As System.Web.UI.WebControls.TextBox = Me.__BuildControlSafeNetUserName()
        __parser.AddParsedSubObject(__ctrl2)
        ' The closing literal is added last so its end tags follow the input.
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control575()
        __parser.AddParsedSubObject(__ctrl3)
        ' Trace data for the section container, with False as the last entry.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 99166, 855, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control576.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control576() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Whitespace-only separator literal of two CR LF pairs and indentation.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100021, 36, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control577.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control577() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Opens the Email Temporary Pin Code section: a 900-pixel fieldset with its legend, a
        ' padded inner div, the instruction text and the bold "Email Address:" caption. This
        ' literal has no tab characters, unlike the Duo and SafeNet ones, so only the page source
        ' indentation differs. __BuildControl__control578 closes the div and fieldset.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <fieldset style=""width: 900px; height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <legend>Email Temporary Pin Code</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Please specify The email address of where you would like the temporary Pin Code emailed to." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <strong>Email Address:</strong>&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100131, 557, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlTempPinCodeEmailAddress.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlTempPinCodeEmailAddress() As System.Web.UI.WebControls.TextBox
        ' Builds the TempPinCodeEmailAddress input. It is 280 pixels wide, wider than the
        ' 200-pixel username boxes, and sets no MaxLength, so the browser imposes no length limit
        ' on it.
        Dim __ctrl As System.Web.UI.WebControls.TextBox
        __ctrl = New System.Web.UI.WebControls.TextBox
        ' Page code reads the entered email address through the TempPinCodeEmailAddress field.
        Me.TempPinCodeEmailAddress = __ctrl
        ' The default TextBox skin is applied first, and the explicit width below overrides any
        ' width it sets.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "TempPinCodeEmailAddress"
        __ctrl.Visible = True
        ' Renders as a width of 280px in the inline style.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(280, System.Web.UI.WebControls.UnitType.Pixel)
        ' Starts empty unless posted data or page code fills it.
        __ctrl.Text = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100688, 108, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control578.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control578() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Closes the inner div and fieldset of the email section and adds a br after it.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    </fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100796, 175, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlEmailTempPinCodeSettings.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlEmailTempPinCodeSettings() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the EmailTempPinCodeSettings div from the email opening literal, the
        ' TempPinCodeEmailAddress input and the closing literal.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The EmailTempPinCodeSettings field lets page code reach the whole email section, for
        ' example to change its display style.
        Me.EmailTempPinCodeSettings = __ctrl
        __ctrl.ID = "EmailTempPinCodeSettings"
        ' Starts visible through the inline display: block.
        __ctrl.Attributes("style") = "display: block;"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control577()
        ' The div is cast to IParserAccessor to append children. The three calls below set the
        ' render order: heading, input, closing tags.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.TextBox = Me.__BuildControlTempPinCodeEmailAddress()
        __parser.AddParsedSubObject(__ctrl2)
        ' The closing literal is added last so its end tags follow the email input.
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control578()
        __parser.AddParsedSubObject(__ctrl3)
        ' Trace data for the container, with False as the last entry.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100057, 920, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control579.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control579() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Whitespace-only separator literal.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 100977, 36, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control580.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control580() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Opens the Google Authenticator section: a 900-pixel fieldset, its legend, a padded inner
        ' div and four numbered instructions separated by br tags. The fieldset and div are left
        ' open for the controls that follow. The instruction text names the "Save" button and the
        ' option list "above", so editing those elsewhere on the page may call for editing this
        ' text too.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <fieldset style=""width: 900px; height: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <legend>Google Authenticator</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <div style=""padding: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            In order to use two-factor authentication with Google Authenticator and your mobile/cell device, you will need do: <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            1. Select the appropriate Google Authenticator option above<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            2. Generate a new barcode/secret key<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            3. Scan the barcode into Google Authenticator on your mobile device, or manually type in the displayed Secret Key<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            4. Click on the 'Save' button.<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                           ")
        ' Trace data for the instruction literal, with True as the last entry.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 101090, 936, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control581.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control581() As System.Web.UI.LiteralControl
        ' Begins a borderless one-row table. The first cell is 83 pixels wide and top-aligned, and
        ' holds the Label15 caption. The cell, row and table are closed across
        ' __BuildControl__control582 and __BuildControl__control584.
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Uses the table's inline style for 2 pixels of top padding and no border instead of the
        ' older border attribute.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <table style=""padding-top: 2px; border: 0px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td style=""width:83px; vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102067, 307, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlLabel15.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel15() As System.Web.UI.WebControls.Label
        ' Builds Label15, a bold "Secret Key: " caption for the first table cell inside
        ' GoogleOTPHidden.
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        ' Stored in the Label15 field so page code can change its text or visibility.
        Me.Label15 = __ctrl
        ' The default Label skin is applied before the bold setting and text, so those two values
        ' override the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label15"
        ' Bolding is set through the label's Font, which renders as inline style.
        __ctrl.Font.Bold = True
        __ctrl.Text = "Secret Key: "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102374, 88, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control582.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control582() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Ends the caption cell and opens a second, vertically middle-aligned cell that holds the
        ' status label, a spacer and the ClearButton2 button.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td style=""vertical-align: middle;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102462, 207, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlLabel16.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel16() As System.Web.UI.WebControls.Label
        ' Builds Label16, a red message with the fixed text "Secret Key saved to database", placed
        ' in the second cell of the GoogleOTPHidden table.
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        ' Page code can change this message or hide it through the Label16 field.
        Me.Label16 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label16"
        ' ForeColor takes a System.Drawing.Color and renders as a CSS color in the label's inline
        ' style.
        __ctrl.ForeColor = Global.System.Drawing.Color.Red
        __ctrl.Text = "Secret Key saved to database"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102669, 103, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control583.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control583() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' A space and a non-breaking space keep the status message and the Clear button apart on
        ' one line.
        __ctrl = New System.Web.UI.LiteralControl(" &nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102772, 65, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlClearButton2.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlClearButton2() As Global.Telerik.Web.UI.RadButton
        ' Builds ClearButton2, a Telerik RadButton labelled "Clear" whose tooltip speaks only of
        ' the secret key. It is the last control in the GoogleOTPHidden row.
        Dim __ctrl As Global.Telerik.Web.UI.RadButton
        __ctrl = New Global.Telerik.Web.UI.RadButton
        ' Stored in the ClearButton2 field, through which page code can attach click handling or
        ' change visibility.
        Me.ClearButton2 = __ctrl
        ' SkinID must be set before ApplyStyleSheetSkin, because the skin lookup uses SkinID.
        ' Setting it afterwards would leave the "Metro" skin entry unapplied.
        __ctrl.SkinID = "Metro"
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ClearButton2"
        ' Text and ToolTip are set after the skin is applied, so they override any text the skin
        ' defines.
        __ctrl.Text = "Clear"
        __ctrl.ToolTip = "Click to clear your Secret Key"
        ' The negative 2-pixel top margin raises the button slightly to line up with the text
        ' beside it.
        __ctrl.Attributes("style") = "margin-top: -2px;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102837, 167, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control584.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control584() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Closes the second cell, the row and the table opened by __BuildControl__control581 and
        ' __BuildControl__control582. It then adds indentation before the next sibling.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103004, 214, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control GoogleOTPHidden.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGoogleOTPHidden() As System.Web.UI.HtmlControls.HtmlGenericControl
        ' Builds the GoogleOTPHidden div, which holds the one-row table showing the "Secret Key
        ' saved to database" status and the ClearButton2 button. Unlike the section divs above, it
        ' sets no inline style attribute, so its display comes from stylesheets or from page code
        ' acting through the GoogleOTPHidden field.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")
        ' The GoogleOTPHidden field lets page code show or hide this block as a whole.
        Me.GoogleOTPHidden = __ctrl
        __ctrl.ID = "GoogleOTPHidden"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control581()
        ' All seven children are appended through IParserAccessor in render order. The three
        ' literals wrap the table around the two labels and the button, so moving one call breaks
        ' the table's nesting.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        ' The table-opening literal must come first so the labels land inside its first cell.
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.Label = Me.__BuildControlLabel15()
        ' Label15 goes into the 83-pixel caption cell.
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control582()
        ' This literal ends the caption cell and opens the cell for the status and button.
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.Label = Me.__BuildControlLabel16()
        ' Label16, the red status text, is the first item in the second cell.
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control583()
        ' The spacer separates the status text from the button.
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Global.Telerik.Web.UI.RadButton = Me.__BuildControlClearButton2()
        ' ClearButton2 is the last item in the second cell.
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As System.Web.UI.LiteralControl = Me.__BuildControl__control584()
        ' The closing literal is added last to end the cell, row and table.
        __parser.AddParsedSubObject(__ctrl7)
        ' Trace data for the div, with False as the last entry.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 102026, 1198, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control585.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control585() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' A line break and indentation placed between blocks. It does not change the layout.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103224, 46, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control586.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control586() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Opens a second borderless table with zero cell padding and spacing. Its first cell is
        ' top-aligned with 10 pixels of top padding and holds the secret key caption, the
        ' SecretKey box and the Show, New and Clear buttons. __BuildControl__control590 closes
        ' that cell and opens another.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <table cellpadding=""0"" cellspacing=""0"" border=""0"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td style=""vertical-align: top; padding-top: 10px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103312, 314, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlSecretKeyLabel.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSecretKeyLabel() As System.Web.UI.WebControls.Label
        ' Builds SecretKeyLabel, a bold "Secret Key: " caption with the same text and bold styling
        ' as Label15.
        Dim __ctrl As System.Web.UI.WebControls.Label
        __ctrl = New System.Web.UI.WebControls.Label
        ' Stored in the SecretKeyLabel field so page code can reach it separately from Label15.
        Me.SecretKeyLabel = __ctrl
        ' The skin is applied first, so the bold setting and the text that follow override it.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SecretKeyLabel"
        __ctrl.Font.Bold = True
        __ctrl.Text = "Secret Key: "
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103626, 95, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlSecretKey.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSecretKey() As System.Web.UI.WebControls.TextBox
        ' Builds the SecretKey text box. Apart from its ID and the default skin it sets no width,
        ' length limit or starting text, so those come from the skin or the TextBox defaults.
        Dim __ctrl As System.Web.UI.WebControls.TextBox
        __ctrl = New System.Web.UI.WebControls.TextBox
        ' Page code reads or writes the key shown on screen through the SecretKey field.
        Me.SecretKey = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID gives the name under which the box's value is posted back.
        __ctrl.ID = "SecretKey"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103721, 57, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control587.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control587() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' A space and a non-breaking space keep the SecretKey box and the Show button apart.
        __ctrl = New System.Web.UI.LiteralControl(" &nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103778, 65, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlShowButton.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowButton() As Global.Telerik.Web.UI.RadButton
        ' Builds ShowButton, a RadButton labelled "Show" whose tooltip offers to show the secret
        ' key and barcode.
        Dim __ctrl As Global.Telerik.Web.UI.RadButton
        __ctrl = New Global.Telerik.Web.UI.RadButton
        ' Page code can attach click handling to this button through the ShowButton field.
        Me.ShowButton = __ctrl
        ' SkinID is set before ApplyStyleSheetSkin so the "Metro" skin entry is the one applied.
        __ctrl.SkinID = "Metro"
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowButton"
        __ctrl.Text = "Show"
        ' In the ToolTip string a plain & is a normal .NET character; ASP.NET HTML-encodes the
        ' attribute when it renders the button.
        __ctrl.ToolTip = "Click to show your Secret Key & Barcode"
        ' The same 2-pixel upward shift is applied to the other buttons in this row, so they stay
        ' aligned.
        __ctrl.Attributes("style") = "margin-top: -2px;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 103843, 173, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control588.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control588() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Line break and indentation between the Show and New buttons. In the browser this
        ' collapses to a single space.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104016, 58, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlGenerateButton.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlGenerateButton() As Global.Telerik.Web.UI.RadButton
        ' Builds GenerateButton, shown as "New", whose tooltip offers to generate a new secret
        ' key.
        Dim __ctrl As Global.Telerik.Web.UI.RadButton
        __ctrl = New Global.Telerik.Web.UI.RadButton
        ' The field name GenerateButton differs from the "New" caption. Page code refers to the
        ' button by the field, not by its text.
        Me.GenerateButton = __ctrl
        ' SkinID is set before the skin is applied so the "Metro" entry is used.
        __ctrl.SkinID = "Metro"
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GenerateButton"
        __ctrl.Text = "New"
        __ctrl.ToolTip = "Click to generate a new Secret Key"
        ' Shares the same margin as the Show and Clear buttons in this row.
        __ctrl.Attributes("style") = "margin-top: -2px;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104074, 171, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control589.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control589() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Whitespace separating the New and Clear buttons.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104245, 58, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControlClearButton.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlClearButton() As Global.Telerik.Web.UI.RadButton
        ' Builds ClearButton, a second "Clear" button. Unlike ClearButton2, its tooltip speaks of
        ' both the secret key and the barcode.
        Dim __ctrl As Global.Telerik.Web.UI.RadButton
        __ctrl = New Global.Telerik.Web.UI.RadButton
        ' The ClearButton field is separate from ClearButton2, so handling attached to one does
        ' not apply to the other.
        Me.ClearButton = __ctrl
        ' SkinID is set before the skin is applied so the "Metro" entry is used.
        __ctrl.SkinID = "Metro"
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ClearButton"
        __ctrl.Text = "Clear"
        __ctrl.ToolTip = "Click to clear your Secret Key and Barcode"
        ' Same 2-pixel upward shift as the other buttons in the row.
        __ctrl.Attributes("style") = "margin-top: -2px;"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104303, 178, False})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control590.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control590() As System.Web.UI.LiteralControl
        Dim __ctrl As System.Web.UI.LiteralControl
        ' Breaks the line after the buttons and adds "(not case-sensitive)" under the key,
        ' indented 72 pixels. It then ends the first cell and opens a top-aligned cell with 60
        ' pixels of left padding, leaving that cell open for the next control.
        __ctrl = New System.Web.UI.LiteralControl("<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <div style=""padding-left: 72px;"">(not case-sensitive)</div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <td style=""vertical-align: top; padding-left: 60px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")
        ' Trace data for this literal, with True as the last entry.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 104481, 347, True})
        Return __ctrl
    End Function

    '''<summary>
    '''Control __BuildControl__control591.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control591(ByVal __ctrl As Global.Telerik.Web.UI.Barcode.QRCodeSettings)

    End Sub
End Class
End Namespace
