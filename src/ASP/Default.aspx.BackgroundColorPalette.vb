Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    '''<summary>
    '''__BuildControl__control454 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control454() As Telerik.Web.UI.RadComboBoxItem
        ' Each palette choice for the background combo box is built the same way. The item is
        ' created bare and given the page's stylesheet skin first. Text and Value are assigned
        ' only after that, so these explicit values are set last and win over any value the skin
        ' supplies.
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text and Value hold the same string, so code that reads the selected value back gets
        ' exactly the name the user saw, for example "Median" for both.
        __ctrl.Text = "Median"
        __ctrl.Value = "Median"
        ' As its last step, each builder here passes the new object and a fixed set of values to
        ' __PageInspector_SetTraceData. The final element is True in the literal-text builders and
        ' False in the control builders.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63869, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control455 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control455() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The rest of this builder matches the "Median" one; only the name differs. Where this
        ' item appears in the list is decided by the collection builder, not here.
        __ctrl.Text = "Metro"
        __ctrl.Value = "Metro"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63995, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control456 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control456() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Module"
        __ctrl.Value = "Module"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64119, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control457 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control457() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Office"
        __ctrl.Value = "Office"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64245, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control458 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control458() As Telerik.Web.UI.RadComboBoxItem
        ' "Opulent" follows the same pattern: skin first, then identical Text and Value.
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Opulent"
        __ctrl.Value = "Opulent"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64371, 58, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control459 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control459() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Oriel"
        __ctrl.Value = "Oriel"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64499, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control460 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control460() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Origin"
        __ctrl.Value = "Origin"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64623, 56, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control461 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control461() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Paper"
        __ctrl.Value = "Paper"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64749, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control462 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control462() As Telerik.Web.UI.RadComboBoxItem
        ' None of the item builders checks for duplicate names. Two builders returning the same
        ' string would give two choices with the same Value.
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Solstice"
        __ctrl.Value = "Solstice"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 64873, 60, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control463 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control463() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Technic"
        __ctrl.Value = "Technic"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65003, 58, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control464 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control464() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Trek"
        __ctrl.Value = "Trek"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65131, 52, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control465 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control465() As Telerik.Web.UI.RadComboBoxItem
        ' "Urban" is added by the 19th Add call in the collection builder, so it sits at index 18
        ' of the combo box's items.
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Urban"
        __ctrl.Value = "Urban"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65253, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control466 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control466() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Verve"
        __ctrl.Value = "Verve"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65377, 54, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control446 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control446(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)
        ' Fills the item collection the caller passes in; it does not create a new one, so items
        ' are appended after anything already there. It is called once, straight after the combo
        ' box is created, which leaves 20 items. The order of the Add calls is the display order
        ' and the index order. Control447 lands at index 0, "Median" from control454 at index 7,
        ' and "Verve" from control466 at index 19. Reordering these pairs changes both what users
        ' see and what any index-based lookup returns.
        Dim __ctrl1 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control447()
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control448()
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control449()
        __ctrl.Add(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control450()
        __ctrl.Add(__ctrl4)
        Dim __ctrl5 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control451()
        __ctrl.Add(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control452()
        __ctrl.Add(__ctrl6)
        Dim __ctrl7 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control453()
        __ctrl.Add(__ctrl7)
        Dim __ctrl8 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control454()
        __ctrl.Add(__ctrl8)
        Dim __ctrl9 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control455()
        __ctrl.Add(__ctrl9)
        Dim __ctrl10 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control456()
        __ctrl.Add(__ctrl10)
        Dim __ctrl11 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control457()
        __ctrl.Add(__ctrl11)
        Dim __ctrl12 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control458()
        __ctrl.Add(__ctrl12)
        Dim __ctrl13 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control459()
        __ctrl.Add(__ctrl13)
        Dim __ctrl14 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control460()
        __ctrl.Add(__ctrl14)
        Dim __ctrl15 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control461()
        __ctrl.Add(__ctrl15)
        Dim __ctrl16 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control462()
        __ctrl.Add(__ctrl16)
        Dim __ctrl17 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control463()
        __ctrl.Add(__ctrl17)
        Dim __ctrl18 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control464()
        __ctrl.Add(__ctrl18)
        Dim __ctrl19 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control465()
        __ctrl.Add(__ctrl19)
        Dim __ctrl20 As Telerik.Web.UI.RadComboBoxItem = Me.__BuildControl__control466()
        __ctrl.Add(__ctrl20)
    End Sub

    '''<summary>
    '''__BuildControlBackgroundColorPalette builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBackgroundColorPalette() As Telerik.Web.UI.RadComboBox
        ' Builds the background palette drop-down. Its settings decide how a change of choice
        ' reaches the server.
        Dim __ctrl As New Telerik.Web.UI.RadComboBox
        ' The page field is assigned right after construction, before any property is set, so page
        ' code using BackgroundColorPalette refers to this exact instance.
        Me.BackgroundColorPalette = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BackgroundColorPalette"
        ' Skin is set after ApplyStyleSheetSkin, so "Metro" takes effect even if a theme skin
        ' names another one.
        __ctrl.Skin = "Metro"
        __ctrl.Width = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)
        ' AutoPostBack sends the page back as soon as the selection changes. CausesValidation
        ' False keeps that postback from running the page's validators, so an invalid field
        ' elsewhere on the form cannot block a palette change.
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        ' The items are filled in place through the Items collection, after ID, skin, width and
        ' postback settings are already set.
        Me.__BuildControl__control446(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62712, 2877, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control467 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control467() As System.Web.UI.LiteralControl
        ' Literal HTML placed between the combo box and the colour picker: two line breaks and a
        ' bold label. The Space runs only repeat indentation whitespace, which the browser
        ' collapses.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & Space(60) & "<br /><br />" & vbCrLf & _
            Space(60) & "<strong>Page Background Color:</strong>" & vbCrLf & _
            Space(60))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65589, 237, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlBackgroundPalettePreview builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBackgroundPalettePreview() As Telerik.Web.UI.RadColorPicker
        Dim __ctrl As New Telerik.Web.UI.RadColorPicker
        ' The field is assigned before configuration, for the same reason as for the combo box.
        Me.BackgroundPalettePreview = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BackgroundPalettePreview"
        ' EnableCustomColor lets a colour outside the preset be chosen. Preset Apex fixes the
        ' built-in swatch set the picker offers.
        __ctrl.EnableCustomColor = True
        __ctrl.Skin = "Metro"
        __ctrl.Preset = Telerik.Web.UI.ColorPreset.Apex
        ' A width of 200 pixels matches the combo box above, so the two controls line up in the
        ' same column.
        __ctrl.Width = New System.Web.UI.WebControls.Unit(200.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 65826, 220, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control468 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control468() As System.Web.UI.LiteralControl
        ' Whitespace-only literal that ends the panel's content. It renders no visible element.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & Space(64))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66046, 66, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlBackgroundColorPalettePanel builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBackgroundColorPalettePanel() As Telerik.Web.UI.RadAjaxPanel
        ' Assembles the AJAX panel holding the background drop-down and its colour picker.
        ' Children are attached through IParserAccessor.AddParsedSubObject, and the call order
        ' becomes the render order: leading literal, combo box, label, picker, trailing
        ' whitespace. Moving a call moves that element on the page.
        Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel
        Me.BackgroundColorPalettePanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BackgroundColorPalettePanel"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control445()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        ' The auto-posting combo box lives inside this RadAjaxPanel, so its postback runs as an
        ' AJAX request. The panel, picker included, is refreshed without reloading the whole page.
        Dim __ctrl2 As Telerik.Web.UI.RadComboBox = Me.__BuildControlBackgroundColorPalette()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control467()
        __parser.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As Telerik.Web.UI.RadColorPicker = Me.__BuildControlBackgroundPalettePreview()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control468()
        __parser.AddParsedSubObject(__ctrl5)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62576, 3559, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control469 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control469() As System.Web.UI.LiteralControl
        ' Closing markup for the colour tab. It ends the current cell, adds an empty 30-pixel
        ' spacer cell and a top-aligned note cell, then closes tr, table, fieldset, td, tr, table
        ' and div. None of these has an opening tag in this string, so the openings come from
        ' other literals. Editing this text alone can leave the page's HTML unbalanced.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
            Space(60) & "</td>" & vbCrLf & _
            Space(60) & "<td style=""vertical-align: top; width: 30px;""></td>" & vbCrLf & _
            Space(60) & "<td style=""vertical-align: top;"">" & vbCrLf & _
            Space(65) & "<strong>Note:</strong> It is recommended you use white or light background colors for better readability." & vbCrLf & _
            Space(60) & "</td>" & vbCrLf & _
            Space(56) & "</tr>" & vbCrLf & _
            Space(52) & "</table>" & vbCrLf & _
            Space(48) & "</fieldset>" & vbCrLf & _
            Space(44) & "</td>" & vbCrLf & _
            Space(40) & "</tr>" & vbCrLf & _
            Space(36) & "</table>" & vbCrLf & _
            Space(32) & "</div>" & vbCrLf & _
            vbCrLf & _
            Space(28))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 66135, 918, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlColorThemePage builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlColorThemePage() As Telerik.Web.UI.RadPageView
        ' Builds the colour theme tab page from eleven children. Literal markup alternates with
        ' the theme radio list, two alert images and two palette panels. The literals carry
        ' opening and closing HTML tags around the controls. Reordering or dropping a call can
        ' therefore break the nesting, and the background panel must stay directly before
        ' control469, whose text closes the containers.
        Dim __ctrl As New Telerik.Web.UI.RadPageView
        ' The ColorThemePage field is set before the children are built, so it already refers to
        ' this view while its content is being added.
        Me.ColorThemePage = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ColorThemePage"
        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control413()
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__ctrl1)
        Dim __ctrl2 As System.Web.UI.WebControls.RadioButtonList = Me.__BuildControlChooseColorTheme()
        __parser.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control417()
        __parser.AddParsedSubObject(__ctrl3)
        ' The first alert image follows the radio list's closing markup. The second, added later,
        ' sits just before the background palette panel.
        Dim __ctrl4 As System.Web.UI.WebControls.Image = Me.__BuildControlColorThemeAlert1()
        __parser.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.LiteralControl = Me.__BuildControl__control418()
        __parser.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlBaseColorPalettePanel()
        __parser.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As System.Web.UI.LiteralControl = Me.__BuildControl__control443()
        __parser.AddParsedSubObject(__ctrl7)
        Dim __ctrl8 As System.Web.UI.WebControls.Image = Me.__BuildControlColorThemeAlert2()
        __parser.AddParsedSubObject(__ctrl8)
        Dim __ctrl9 As System.Web.UI.LiteralControl = Me.__BuildControl__control444()
        __parser.AddParsedSubObject(__ctrl9)
        ' The background panel is the tenth child. It is built here through its own builder, which
        ' in turn builds the combo box and picker.
        Dim __ctrl10 As Telerik.Web.UI.RadAjaxPanel = Me.__BuildControlBackgroundColorPalettePanel()
        __parser.AddParsedSubObject(__ctrl10)
        Dim __ctrl11 As System.Web.UI.LiteralControl = Me.__BuildControl__control469()
        __parser.AddParsedSubObject(__ctrl11)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56392, 10683, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control470 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control470() As System.Web.UI.LiteralControl
        ' Only HTML comments and whitespace, sent to the browser as they are. They mark where one
        ' tab's markup ends and the next begins, and render nothing visible.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & _
            Space(24) & "<!-- End of Color Theme Tab -->" & vbCrLf & vbCrLf & _
            Space(24) & "<!-- Beginning of Authentication Options Tab -->" & vbCrLf & _
            Space(24))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67075, 161, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control471 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control471() As System.Web.UI.LiteralControl
        ' Opening markup for the authentication tab: a padded div, explanatory text, a fieldset
        ' with a legend, a table, a row and a 350-pixel top-aligned cell. It ends with a bold
        ' label followed by a non-breaking space, so the next element stays on the label's line.
        ' The div, fieldset, table, tr and td are left open for later markup to close.
        Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & _
            Space(28) & "<div style=""padding: 15px;"">" & vbCrLf & _
            Space(33) & "<br />" & vbCrLf & _
            Space(33) & "Please select your preferred Authentication Option for accessing the Passwordstate web site." & vbCrLf & _
            Space(33) & "<br /><br />" & vbCrLf & _
            Space(32) & "<span style=""color: Red;"">Please Note:</span> You only need to specify the various authentication settings if you have chosen one of them as your preferred Authentication Option, or as a secondary authentication method for a Password List." & vbCrLf & _
            Space(32) & "<br /><br />" & vbCrLf & _
            Space(32) & "<fieldset style=""width: 900px; height: 100%;"">" & vbCrLf & _
            Space(32) & "<legend>Web Authentication Option</legend>" & vbCrLf & _
            Space(36) & "<div style=""padding: 10px;"">" & vbCrLf & _
            Space(40) & "<table cellpadding=""0"" cellspacing=""0"" border=""0"">" & vbCrLf & _
            Space(40) & "<tr>" & vbCrLf & _
            Space(44) & "<td valign=""top"" style=""width: 350px;"">" & vbCrLf & _
            Space(49) & "Please specify which Authentication options will apply to you each time you access Passwordstate." & vbCrLf & _
            Space(48) & "<br /><br />" & Space(44) & vbCrLf & _
            Space(48) & "<strong>Choose Authentication Option:</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 67303, 1393, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControlAuthenticationOptionAlert builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlAuthenticationOptionAlert() As System.Web.UI.WebControls.Image
        ' Small alert icon placed beside the authentication label.
        Dim __ctrl As New System.Web.UI.WebControls.Image
        Me.AuthenticationOptionAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "AuthenticationOptionAlert"
        ' The "~/" prefix is resolved against the application root, so the image path holds
        ' wherever the page itself lives.
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        ' An ASP.NET control with Visible False renders no HTML at all. The icon and its tooltip
        ' appear only if page code later sets Visible to True, which the tooltip links to the
        ' setting being locked by an administrator.
        __ctrl.Visible = False
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68696, 210, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control472 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control472() As System.Web.UI.LiteralControl
        ' Line break after the label and icon, followed by indentation whitespace.
        Dim __ctrl As New System.Web.UI.LiteralControl("<br />" & vbCrLf & Space(48))
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 68906, 56, True})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control474 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control474() As Telerik.Web.UI.RadComboBoxItem
        ' First authentication choice, meaning the user follows the system-wide settings.
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Use the System Wide Authentication Settings"
        ' Across these items the values are -1, 0, 1, 2, 3, 4, 9, 11 and 13. They are not
        ' consecutive, so code has to treat SelectedValue as a code to look up, never as a
        ' position in the list.
        __ctrl.Value = "-1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69231, 89, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control475 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control475() As Telerik.Web.UI.RadComboBoxItem
        ' Separator entry with no Text or Value. IsSeparator marks it as a divider rather than a
        ' selectable option.
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.IsSeparator = True
        ' CssClass "BaseColor" styles the divider through a page stylesheet class, not through the
        ' skin.
        __ctrl.CssClass = "BaseColor"
        ' The inline style is written through IAttributeAccessor because the item has no height
        ' property set here. The !important flag keeps the 10-pixel height in force over any skin
        ' CSS rule for items.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69374, 100, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control476 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control476() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Value "0" is the passthrough choice. It is distinct from "-1", so code must not treat
        ' zero as "not set" for this list.
        __ctrl.Text = "Passthrough AD Authentication"
        __ctrl.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69528, 74, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control477 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control477() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The plain manual choice takes "1". The entries after it pair manual sign-in with another
        ' method and use the codes that follow.
        __ctrl.Text = "Manual AD Authentication"
        __ctrl.Value = "1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69656, 69, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control478 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control478() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and Google Authenticator"
        __ctrl.Value = "2"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69779, 79, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control479 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control479() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Each combined choice keeps its own fixed code ("3" here), so renaming the Text is
        ' harmless as long as the Value stays the same.
        __ctrl.Text = "Manual AD and RSA SecurID Authentication"
        __ctrl.Value = "3"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 69912, 85, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control480 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control480() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and ScramblePad Authentication"
        __ctrl.Value = "4"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70051, 85, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control481 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control481() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and Email Temporary Pin Code"
        ' The code jumps from "4" to "9" here. Code that validates the selection by range, for
        ' example 0 to 4, would reject this entry.
        __ctrl.Value = "9"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70190, 83, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control482 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control482() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and AuthAnvil Authentication"
        __ctrl.Value = "11"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70327, 84, False})
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control483 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control483() As Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Manual AD and Duo Authentication"
        ' "13" is the largest value in this list. Any array or table indexed by these codes needs
        ' at least 14 slots, covering 0 through 13.
        __ctrl.Value = "13"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 70465, 78, False})
        Return __ctrl
    End Function

End Class
End Namespace
