' Builds part of the preferences page's control tree in code: the authentication-method drop-down,
' the HTML that follows it, and a hidden password-change panel. Each builder creates one control
' or literal HTML fragment, applies the page skin, sets properties, passes the object to the
' page's trace hook and returns it to its caller. __BuildControlAuthenticationOption creates the
' combo and has __BuildControl__control473 fill its items in a fixed order from the item builders.
' __BuildControlFormsPasswordReset stacks literals, labels, text boxes and a strength indicator
' into one div in render order. The strength indicator finds its target box and help label by
' their IDs, so those IDs must stay in step.
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls
Imports AjaxControlToolkit
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    ''' <summary>
    ''' Builds one option of the authentication combo. Like every item builder here, it returns a
    ''' new RadComboBoxItem. Its Text is what users see. Its Value string, here "15", is what the
    ''' combo reports as the selected value, so page code that compares SelectedValue depends on
    ''' these strings and not on list position.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control484() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        ' The skin is applied before the properties below, so the values set here override any
        ' skin defaults for the same properties.
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and SafeNet Authentication"
        item.Value = "15"
        ' Passes the finished item to the page's trace hook before returning it. Every builder in
        ' this file makes the same call with its own object and fixed arguments.
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 70597, 82, False})
        Return item
    End Function

    ''' <summary>
    ''' Option with value "17". The values in this group (15, 17, 20, 22) are neither consecutive
    ''' nor in list order, so an item's value cannot be worked out from its position.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control485() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and One-Time Password"
        item.Value = "17"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 70733, 77, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control486() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and RADIUS Authentication"
        item.Value = "20"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 70864, 81, False})
        Return item
    End Function

    ''' <summary>
    ''' Option with value "22". It is the last combined option built here; the single-method options
    ''' follow.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control487() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Manual AD and YubiKey Authentication"
        item.Value = "22"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 70999, 82, False})
        Return item
    End Function

    ''' <summary>
    ''' First of the single-method options. Each remaining item builder repeats the same steps:
    ''' create, skin, set Text and Value, trace, return.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control488() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Google Authenticator"
        item.Value = "5"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71135, 65, False})
        Return item
    End Function

    ''' <summary>
    ''' Option with value "6". It is added directly after the value "5" item, one of the few places
    ''' where neighbouring values follow on.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control489() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RSA SecurID Authentication"
        item.Value = "6"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71254, 71, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control490() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ScramblePad Authentication"
        item.Value = "7"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71379, 71, False})
        Return item
    End Function

    ''' <summary>
    ''' Option with value "10". It sits between the values "7" and "12" in the list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control491() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Email Temporary Pin Code"
        item.Value = "10"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71504, 70, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control492() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "AuthAnvil Authentication"
        item.Value = "12"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71628, 70, False})
        Return item
    End Function

    ''' <summary>
    ''' Option with value "14". It is placed between the items valued "12" and "16".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control493() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Duo Authentication"
        item.Value = "14"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71752, 64, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control494() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SafeNet Authentication"
        item.Value = "16"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71870, 68, False})
        Return item
    End Function

    ''' <summary>
    ''' Option with value "18".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control495() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "One-Time Password"
        item.Value = "18"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 71992, 63, False})
        Return item
    End Function

    ''' <summary>
    ''' Option with value "8". It is listed after values 16 and 18, which shows again that list
    ''' order ignores the numeric value.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control496() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Separate Password"
        item.Value = "8"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 72109, 62, False})
        Return item
    End Function

    ''' <summary>
    ''' Option with value "19".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control497() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "SAML2 Authentication"
        item.Value = "19"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 72225, 66, False})
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control498() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "RADIUS Authentication"
        item.Value = "21"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 72345, 67, False})
        Return item
    End Function

    ''' <summary>
    ''' Option with value "23". It is the last item added to the combo.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control499() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "YubiKey Authentication"
        item.Value = "23"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 72467, 68, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the combo's item collection with 26 Add calls, each building and appending one item.
    ''' The drop-down shows items in exactly this call order, whatever their Value strings. Moving a
    ''' line reorders the list, and running this twice on one collection would add every option a
    ''' second time.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control473(ByVal __ctrl As RadComboBoxItemCollection)
        __ctrl.Add(__BuildControl__control474())
        __ctrl.Add(__BuildControl__control475())
        __ctrl.Add(__BuildControl__control476())
        __ctrl.Add(__BuildControl__control477())
        __ctrl.Add(__BuildControl__control478())
        __ctrl.Add(__BuildControl__control479())
        __ctrl.Add(__BuildControl__control480())
        __ctrl.Add(__BuildControl__control481())
        __ctrl.Add(__BuildControl__control482())
        __ctrl.Add(__BuildControl__control483())
        ' First of the items built in this file. With ten items already added above it, it lands
        ' at index 10, and the remaining calls fill indexes 11 through 25.
        __ctrl.Add(__BuildControl__control484())
        __ctrl.Add(__BuildControl__control485())
        __ctrl.Add(__BuildControl__control486())
        __ctrl.Add(__BuildControl__control487())
        __ctrl.Add(__BuildControl__control488())
        __ctrl.Add(__BuildControl__control489())
        __ctrl.Add(__BuildControl__control490())
        __ctrl.Add(__BuildControl__control491())
        __ctrl.Add(__BuildControl__control492())
        __ctrl.Add(__BuildControl__control493())
        __ctrl.Add(__BuildControl__control494())
        __ctrl.Add(__BuildControl__control495())
        __ctrl.Add(__BuildControl__control496())
        __ctrl.Add(__BuildControl__control497())
        __ctrl.Add(__BuildControl__control498())
        __ctrl.Add(__BuildControl__control499())
    End Sub

    ''' <summary>
    ''' Creates the authentication-method combo and stores it in the AuthenticationOption member, so
    ''' page code can read and set the selection through that member. It then styles the combo and
    ''' fills its items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAuthenticationOption() As RadComboBox
        Dim combo As New RadComboBox()
        AuthenticationOption = combo
        combo.ApplyStyleSheetSkin(Me)
        ' The ID gives the combo a fixed name to render and post back under, instead of an
        ' automatically generated one.
        combo.ID = "AuthenticationOption"
        combo.Skin = "Metro"
        ' Changing the selection does not run the page's validators when the combo posts back.
        combo.CausesValidation = False
        ' The width is fixed at 335 pixels. MaxHeight below caps the open drop-down at 300 pixels.
        combo.Width = New WebControls.Unit(335.0, WebControls.UnitType.Pixel)
        combo.MaxHeight = New WebControls.Unit(300.0, WebControls.UnitType.Pixel)
        ' The style attribute is written straight onto the rendered element through
        ' IAttributeAccessor, not through a typed property.
        CType(combo, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' The items go into the new combo's own collection, after the skin and properties are set.
        __BuildControl__control473(combo.Items)
        ' The combo is traced only once its items are in place.
        Me.__PageInspector_SetTraceData(New Object() {combo, Nothing, 68962, 3703, False})
        Return combo
    End Function

    ''' <summary>
    ''' Emits the HTML that follows the combo. It closes the combo's table cell, adds a 35-pixel
    ''' spacer cell and a warning cell about how logging out behaves under the default passthrough
    ''' method, then closes the row, table, div and fieldset. These closing tags must balance the
    ''' opening tags rendered before the combo, so editing one side alone breaks the layout.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control500() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                            </td>" & vbCrLf &
            "                                            <td valign=""top"" style=""width: 35px;"">&nbsp;</td>" & vbCrLf &
            "                                            <td valign=""top"">" & vbCrLf &
            "                                                <div style=""color: Red;"">Please Note:</div>" & vbCrLf &
            "                                                When using the default Passthrough authentication method, the only true way to expire your login credentials after logging out is to close the browser window. Clicking on the " & vbCrLf &
            "                                               'Log Back In' button, or refreshing the page, simply re-authenticates you. Please be aware of this if you log into Passwordstate from different computers than your own." & vbCrLf &
            "                                             </td>" & vbCrLf &
            "                                        </tr>" & vbCrLf &
            "                                        </table>" & vbCrLf &
            "                   " & vbCrLf &
            "                                    </div>" & vbCrLf &
            "                                </fieldset>" & vbCrLf &
            "                                            " & vbCrLf &
            "                                <br />" & vbCrLf &
            vbCrLf &
            "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 72665, 1126, True})
        Return literal
    End Function

    ''' <summary>
    ''' Opens the password-change section: a 900-pixel fieldset with its legend and instructions,
    ''' then a table whose first row and first cell are left open for the Label17 caption that
    ''' follows in the div.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control501() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                    <fieldset style=""width: 900px; height: 100%;"">" & vbCrLf &
            "                                    <legend>Change Your Login Password</legend>" & vbCrLf &
            "                                        <div style=""padding: 10px 10px 0px 10px;"">" & vbCrLf &
            "                                            To change the password you use to login to Passwordstate, please specify the new password below and then click the 'Save' button." & vbCrLf &
            "                                            <br /><br />" & vbCrLf &
            "                                            <table style=""padding: 0px; border: 0px;"">" & vbCrLf &
            "                                                <tr>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 27px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 73875, 725, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the "Password" caption label and keeps it in the Label17 member.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel17() As WebControls.Label
        Dim label As New WebControls.Label()
        Label17 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label17"
        label.Text = "Password"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 74600, 67, False})
        Return label
    End Function

    ''' <summary>
    ''' Closes the caption cell and opens the cell that holds the Password box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control502() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 27px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 74667, 106, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the new-password box. "Password" is the ID the strength indicator targets, so
    ''' renaming it here needs the same change to TargetControlID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPassword() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        Password = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "Password"
        textBox.Width = New WebControls.Unit(300.0, WebControls.UnitType.Pixel)
        ' Password mode masks the input. As with any ASP.NET password TextBox, the typed value is
        ' not written back into the page after a postback.
        textBox.TextMode = WebControls.TextBoxMode.Password
        ' Autocomplete is turned off twice: once through the typed property and once through a raw
        ' autocomplete="off" attribute on the input.
        textBox.AutoCompleteType = WebControls.AutoCompleteType.Disabled
        CType(textBox, IAttributeAccessor).SetAttribute("autocomplete", "off")
        ' Floats the box left; the ConfirmPassword box gets no such class.
        textBox.CssClass = "floatLeft"
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 74773, 158, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the first row and opens the second row's caption cell for Label20.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control503() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                                </tr>" & vbCrLf &
            "                                                <tr>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 27px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 74931, 215, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the "Confirm Password" caption and keeps it in the Label20 member.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel20() As WebControls.Label
        Dim label As New WebControls.Label()
        Label20 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label20"
        label.Text = "Confirm Password"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 75146, 75, False})
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control504() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 27px;"">")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 75221, 106, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the confirmation box with the same 300-pixel width, masking and autocomplete settings
    ''' as Password, and keeps it in the ConfirmPassword member.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlConfirmPassword() As WebControls.TextBox
        Dim textBox As New WebControls.TextBox()
        ConfirmPassword = textBox
        textBox.ApplyStyleSheetSkin(Me)
        textBox.ID = "ConfirmPassword"
        textBox.TextMode = WebControls.TextBoxMode.Password
        textBox.Width = New WebControls.Unit(300.0, WebControls.UnitType.Pixel)
        textBox.AutoCompleteType = WebControls.AutoCompleteType.Disabled
        CType(textBox, IAttributeAccessor).SetAttribute("autocomplete", "off")
        Me.__PageInspector_SetTraceData(New Object() {textBox, Nothing, 75327, 144, False})
        Return textBox
    End Function

    ''' <summary>
    ''' Closes the second row and opens a third row. Its caption cell is left empty, and its value
    ''' cell stays open for the strength indicator and its help label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control505() As LiteralControl
        Dim literal As New LiteralControl("</td>" & vbCrLf &
            "                                                </tr>" & vbCrLf &
            "                                                <tr>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 22px;""></td>" & vbCrLf &
            "                                                    <td style=""vertical-align: top; height: 22px;"">" & vbCrLf &
            "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 75471, 379, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the strength indicator that watches the Password box and writes its help text into
    ''' StrengthHelpLabel. Both IDs are looked up by name, so they must match the IDs set in those
    ''' controls' builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordStrength() As Global.AjaxControlToolkit.PasswordStrength
        Dim strength As New Global.AjaxControlToolkit.PasswordStrength()
        PasswordStrength = strength
        strength.ApplyStyleSheetSkin(Me)
        strength.ID = "PasswordStrength"
        ' The indicator appears above and to the left of the target box, as text rather than a
        ' bar.
        strength.DisplayPosition = Global.AjaxControlToolkit.DisplayPosition.AboveLeft
        strength.StrengthIndicatorType = Global.AjaxControlToolkit.StrengthIndicatorTypes.Text
        strength.HelpStatusLabelID = "StrengthHelpLabel"
        ' The prefix is 23 non-breaking spaces (U+00A0), which HTML does not collapse, so the
        ' indicator text is pushed sideways by blank padding.
        strength.PrefixText = New String(ChrW(&HA0), 23)
        strength.TargetControlID = "Password"
        ' Each of these two settings holds four semicolons, which gives five empty
        ' semicolon-separated entries for the descriptions and their styles.
        strength.TextStrengthDescriptionStyles = ";;;;"
        strength.TextStrengthDescriptions = ";;;;"
        Me.__PageInspector_SetTraceData(New Object() {strength, Nothing, 75850, 441, False})
        Return strength
    End Function

    ''' <summary>
    ''' Whitespace between the indicator and its help label.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control506() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 76291, 58, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the label that receives the indicator's help text. Its ID must stay
    ''' "StrengthHelpLabel" to match HelpStatusLabelID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlStrengthHelpLabel() As WebControls.Label
        Dim label As New WebControls.Label()
        StrengthHelpLabel = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "StrengthHelpLabel"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 76349, 61, False})
        Return label
    End Function

    ''' <summary>
    ''' Closes the third row's cell, the row, the table, the inner div and the fieldset opened by
    ''' __BuildControl__control501.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control507() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            "                                                    </td>" & vbCrLf &
            "                                                </tr>" & vbCrLf &
            "                                             </table>" & vbCrLf &
            "                                          </div>" & vbCrLf &
            "                                    </fieldset>  " & vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 76410, 304, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the password-change panel as a div, keeps it in FormsPasswordReset, and starts it
    ''' hidden.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlFormsPasswordReset() As HtmlGenericControl
        Dim div As New HtmlGenericControl("div")
        FormsPasswordReset = div
        div.ID = "FormsPasswordReset"
        ' With Visible set to False, the server renders nothing for the div or its children. The
        ' display: block style only takes effect once page code sets Visible to True.
        div.Visible = False
        CType(div, IAttributeAccessor).SetAttribute("style", "display: block;")
        ' Children are added through IParserAccessor in this exact order, which is also their
        ' render order. The literals open and close table tags around the labels and boxes, so
        ' moving a line produces unbalanced HTML.
        Dim parser As IParserAccessor = div
        parser.AddParsedSubObject(__BuildControl__control501())
        parser.AddParsedSubObject(__BuildControlLabel17())
        parser.AddParsedSubObject(__BuildControl__control502())
        parser.AddParsedSubObject(__BuildControlPassword())
        parser.AddParsedSubObject(__BuildControl__control503())
        parser.AddParsedSubObject(__BuildControlLabel20())
        parser.AddParsedSubObject(__BuildControl__control504())
        parser.AddParsedSubObject(__BuildControlConfirmPassword())
        parser.AddParsedSubObject(__BuildControl__control505())
        ' The indicator is added after the Password box it targets, inside the third row's open
        ' cell.
        parser.AddParsedSubObject(__BuildControlPasswordStrength())
        parser.AddParsedSubObject(__BuildControl__control506())
        parser.AddParsedSubObject(__BuildControlStrengthHelpLabel())
        parser.AddParsedSubObject(__BuildControl__control507())
        Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 73791, 2929, False})
        Return div
    End Function

    ''' <summary>
    ''' Whitespace and a line break. This literal is not one of the children added to
    ''' FormsPasswordReset above.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control508() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf &
            vbCrLf &
            "                                <br />" & vbCrLf &
            vbCrLf &
            "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 76720, 78, True})
        Return literal
    End Function

End Class
End Namespace
