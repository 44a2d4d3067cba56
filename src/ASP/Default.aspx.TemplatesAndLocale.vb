Option Strict On
Option Explicit On

Imports System.Web.UI
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    ''' <summary>
    ''' Builds one sort option whose Text and Value are both "Description". The Value is what a
    ''' postback reports as the selection, so keeping the two identical lets code match the shown
    ''' label directly. It is the fifth of the seven items that __BuildControl__control186 adds.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control191() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Description"
        item.Value = "Description"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 31035, 66, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds the sixth sort option, with Text and Value both "URL". If you rename the label, you
    ''' change the reported value too, because both are set from the same literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control192() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "URL"
        item.Value = "URL"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 31143, 50, False})
        Return item
    End Function

    ''' <summary>
    ''' Builds the seventh and last sort option, "ExpiryDate". As with the other items, the Value
    ''' string is what code sees on postback, not a position index.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control193() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "ExpiryDate"
        item.Value = "ExpiryDate"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 31235, 64, False})
        Return item
    End Function

    ''' <summary>
    ''' Fills the sort combo box's item collection. Each item comes from its own builder and is
    ''' added in sequence. SortHomeFolderGrids sets no Sort mode, unlike LocaleComboBox, so the
    ''' dropdown shows the items in the order of these Add calls. Reordering these lines reorders
    ''' the list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control186(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item187 As RadComboBoxItem = __BuildControl__control187()
        __ctrl.Add(item187)
        Dim item188 As RadComboBoxItem = __BuildControl__control188()
        __ctrl.Add(item188)
        Dim item189 As RadComboBoxItem = __BuildControl__control189()
        __ctrl.Add(item189)
        Dim item190 As RadComboBoxItem = __BuildControl__control190()
        __ctrl.Add(item190)
        Dim item191 As RadComboBoxItem = __BuildControl__control191()
        __ctrl.Add(item191)
        Dim item192 As RadComboBoxItem = __BuildControl__control192()
        __ctrl.Add(item192)
        Dim item193 As RadComboBoxItem = __BuildControl__control193()
        __ctrl.Add(item193)
    End Sub

    ''' <summary>
    ''' Builds the SortHomeFolderGrids combo box and fills it with the items from
    ''' __BuildControl__control186. The new instance is stored in the page field first, so the field
    ''' and the returned control are the same object. AutoPostBack True posts the page back as soon
    ''' as the selection changes. CausesValidation False means that postback does not run the page's
    ''' validators, so a change here is not blocked by invalid input elsewhere on the form.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlSortHomeFolderGrids() As RadComboBox
        Dim comboBox As New RadComboBox()
        SortHomeFolderGrids = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "SortHomeFolderGrids"
        comboBox.Skin = "Metro"
        ' The fixed 420-pixel width and 300-pixel MaxHeight are the same on all four combo boxes
        ' in this class. MaxHeight caps the open dropdown, and a longer list scrolls.
        comboBox.Width = New WebControls.Unit(420.0R, WebControls.UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        comboBox.MaxHeight = New WebControls.Unit(300.0R, WebControls.UnitType.Pixel)
        ' Writes a raw style attribute through IAttributeAccessor rather than through the Style
        ' collection. The padding is emitted exactly as written here.
        DirectCast(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        ' Items are added only after the combo box itself is configured. Items added to this
        ' collection later show after these seven.
        __BuildControl__control186(comboBox.Items)
        ' Passes the control, together with the fixed values in this array, to
        ' __PageInspector_SetTraceData. Every builder in this class makes the same call just
        ' before returning its control.
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 30298, 1103, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As LiteralControl
        ' Markup that separates the previous section with blank lines and opens a <strong> tag.
        ' The tag stays open until __BuildControl__control195, so Label3's text renders bold.
        ' These literals and the label must stay together in this order, or the tag is left
        ' unbalanced.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                <br /><br /><br />" & vbCrLf & vbCrLf & "                                <strong>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31401, 98, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds Label3 and assigns it to its page field before setting properties. Code holding the
    ''' field can later change the text that is shown.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel3() As WebControls.Label
        Dim label As New WebControls.Label()
        Label3 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label3"
        label.Text = "When creating new Shared Password Lists, base the settings on the following Template's settings:"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 31499, 154, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As LiteralControl
        ' Closes the <strong> opened in __BuildControl__control194 and adds a non-breaking space.
        ' That space keeps the alert icon on the same line as the label text.
        Dim literal As New LiteralControl("</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31653, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the alert icon for the settings-template section. Visible False means the image is
    ''' not rendered at all, not just hidden by CSS, until code sets it visible. The tooltip then
    ''' explains that a policy chose the value.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordListTemplateAlert() As WebControls.Image
        Dim image As New WebControls.Image()
        DefaultPasswordListTemplateAlert = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "DefaultPasswordListTemplateAlert"
        image.ImageUrl = "~/images/red-info-16.png"
        image.ImageAlign = WebControls.ImageAlign.AbsBottom
        image.Visible = False
        image.ToolTip = "A User Account Policy setting has set this option for you."
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 31668, 210, False})
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control196() As LiteralControl
        ' The line break puts the template combo box below its label instead of beside it.
        Dim literal As New LiteralControl("<br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 31878, 40, True})
        Return literal
    End Function

    ''' <summary>
    ''' The "Do not use template" entry, shown in italics to set it apart from real choices. When it
    ''' is chosen, a postback reports its Value, the string "0".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control198() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do not use template"
        item.Font.Italic = True
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 32188, 83, False})
        Return item
    End Function

    ''' <summary>
    ''' A separator entry with empty text. IsSeparator makes it unselectable, so it can never be the
    ''' reported selection. The !important height overrides any skin height for this item, and
    ''' BaseColor adds its CSS class.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 32313, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds only the two preset entries: the opt-out item, then the separator. Any entries added to
    ''' this collection later appear below the separator, so the opt-out stays first.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control197(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item198 As RadComboBoxItem = __BuildControl__control198()
        __ctrl.Add(item198)
        Dim item199 As RadComboBoxItem = __BuildControl__control199()
        __ctrl.Add(item199)
    End Sub

    ''' <summary>
    ''' Builds the combo box that picks a template for settings. It uses the same configuration as
    ''' the sort box: it posts back on change and skips validation. Its item list starts with just
    ''' the two preset entries from __BuildControl__control197.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordListTemplate() As RadComboBox
        Dim comboBox As New RadComboBox()
        DefaultPasswordListTemplate = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "DefaultPasswordListTemplate"
        comboBox.Skin = "Metro"
        comboBox.Width = New WebControls.Unit(420.0R, WebControls.UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        comboBox.MaxHeight = New WebControls.Unit(300.0R, WebControls.UnitType.Pixel)
        DirectCast(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        __BuildControl__control197(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 31918, 605, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As LiteralControl
        ' Adds spacing after the previous section and opens the <strong> tag that
        ' __BuildControl__control201 closes around Label8.
        Dim literal As New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                <br /><br /><br />" & vbCrLf & vbCrLf & "                                <strong>")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32523, 130, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds Label8, the heading for the permissions-template choice. It follows the same pattern
    ''' as Label3 but has its own field, so each heading can be changed on its own.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLabel8() As WebControls.Label
        Dim label As New WebControls.Label()
        Label8 = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "Label8"
        label.Text = "When creating new Shared Password Lists, base the permissions on the following Template's permissions:"
        Me.__PageInspector_SetTraceData(New Object() {label, Nothing, 32653, 160, False})
        Return label
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As LiteralControl
        Dim literal As New LiteralControl("</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 32813, 15, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the alert icon for the permissions section. It is hidden until code sets Visible
    ''' True. Its separate ID and field let it be shown without affecting the settings-template
    ''' icon.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordListTemplatePermissionsAlert() As WebControls.Image
        Dim image As New WebControls.Image()
        DefaultPasswordListTemplatePermissionsAlert = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "DefaultPasswordListTemplatePermissionsAlert"
        image.ImageUrl = "~/images/red-info-16.png"
        image.ImageAlign = WebControls.ImageAlign.AbsBottom
        image.Visible = False
        image.ToolTip = "A User Account Policy setting has set this option for you."
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 32828, 221, False})
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As LiteralControl
        ' The line break puts the permissions combo box on the line below its heading.
        Dim literal As New LiteralControl("<br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 33049, 40, True})
        Return literal
    End Function

    ''' <summary>
    ''' The opt-out entry for the permissions combo box. It also uses Value "0", but the two combo
    ''' boxes post back separately, so the shared value does not clash.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Do not use template"
        item.Font.Italic = True
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 33370, 83, False})
        Return item
    End Function

    ''' <summary>
    ''' A non-selectable separator for the permissions list, built the same way as the settings-list
    ''' one.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = ""
        item.IsSeparator = True
        item.CssClass = "BaseColor"
        DirectCast(item, IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 33495, 108, False})
        Return item
    End Function

    ''' <summary>
    ''' Adds the permissions list's opt-out entry and separator in that order. Entries added later
    ''' follow the separator.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control203(ByVal __ctrl As RadComboBoxItemCollection)
        Dim item204 As RadComboBoxItem = __BuildControl__control204()
        __ctrl.Add(item204)
        Dim item205 As RadComboBoxItem = __BuildControl__control205()
        __ctrl.Add(item205)
    End Sub

    ''' <summary>
    ''' Builds the combo box that picks a template for permissions. It mirrors
    ''' DefaultPasswordListTemplate, with AutoPostBack on and validation off, but has its own ID, so
    ''' each box's selection posts back under a different name.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlDefaultPasswordListTemplatePermissions() As RadComboBox
        Dim comboBox As New RadComboBox()
        DefaultPasswordListTemplatePermissions = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "DefaultPasswordListTemplatePermissions"
        comboBox.Skin = "Metro"
        comboBox.Width = New WebControls.Unit(420.0R, WebControls.UnitType.Pixel)
        comboBox.AutoPostBack = True
        comboBox.CausesValidation = False
        comboBox.MaxHeight = New WebControls.Unit(300.0R, WebControls.UnitType.Pixel)
        DirectCast(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        __BuildControl__control203(comboBox.Items)
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 33089, 616, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As LiteralControl
        ' The locale heading is plain literal markup, not a Label control. That means no page
        ' field holds it, and its text cannot be changed from code the way Label3 and Label8 can.
        Dim literal As New LiteralControl(vbCrLf & "                                " & vbCrLf & "                                <br /><br /><br />" & vbCrLf & "                                " & vbCrLf & "                                <strong>Locale (Date Format):</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 33705, 198, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the locale alert icon. It is hidden until made visible, and its tooltip differs from
    ''' the other two icons.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLocaleAlert() As WebControls.Image
        Dim image As New WebControls.Image()
        LocaleAlert = image
        image.ApplyStyleSheetSkin(Me)
        image.ID = "LocaleAlert"
        image.ImageUrl = "~/images/red-info-16.png"
        image.ImageAlign = WebControls.ImageAlign.AbsBottom
        image.Visible = False
        image.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 33903, 196, False})
        Return image
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control207() As LiteralControl
        Dim literal As New LiteralControl("<br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 34099, 40, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds LocaleComboBox. It has no AutoPostBack, so a new choice reaches the server only when
    ''' some other control posts the page. No items are added here, so the list is empty until code
    ''' fills it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlLocaleComboBox() As RadComboBox
        Dim comboBox As New RadComboBox()
        LocaleComboBox = comboBox
        comboBox.ApplyStyleSheetSkin(Me)
        comboBox.ID = "LocaleComboBox"
        comboBox.Skin = "Metro"
        comboBox.Width = New WebControls.Unit(420.0R, WebControls.UnitType.Pixel)
        comboBox.MaxHeight = New WebControls.Unit(300.0R, WebControls.UnitType.Pixel)
        ' Ascending sort orders the items alphabetically by text when they are displayed. The
        ' order in which items are added does not matter here, unlike in the sort combo box.
        comboBox.Sort = RadComboBoxSort.Ascending
        DirectCast(comboBox, IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__PageInspector_SetTraceData(New Object() {comboBox, Nothing, 34139, 166, False})
        Return comboBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As LiteralControl
        ' Literal heading for the keyboard-layout choice. It keeps the heading and its <strong>
        ' tags in one string, then adds a line break so the keyboard list starts on a new line.
        Dim literal As New LiteralControl(vbCrLf & vbCrLf & "                                <br /><br />" & vbCrLf & vbCrLf & "                                <strong>If you would like to use a different Keyboard layout for RDP sessions when using the Browser Based Launcher, please select it here.</strong>" & vbCrLf & "                                 <br />" & vbCrLf & "                                 ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 34305, 308, True})
        Return literal
    End Function

    ''' <summary>
    ''' Placeholder entry with Value "0", listed first. A postback reports "0" when no layout has
    ''' been picked.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "-- Select Keyboard Layout --"
        item.Value = "0"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 34849, 73, False})
        Return item
    End Function

    ''' <summary>
    ''' Each keyboard-layout item stores its Value as a numeric string. Code reading the selection
    ''' gets text and must parse it to use it as a number.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Albanian"
        item.Value = "1052"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 34964, 56, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (101)"
        item.Value = "1025"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 35062, 60, False})
        Return item
    End Function

    ''' <summary>
    ''' "Arabic (101)" and "Arabic (102)" differ only in the number in the text, but their Values
    ''' differ. Selecting by value is unambiguous because every layout Value in this list is
    ''' distinct.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control213() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (102)"
        item.Value = "66561"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 35164, 61, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Arabic (102) AZERTY"
        ' The "AZERTY" variant has yet another Value from the two other Arabic entries. Code that
        ' selects by text must match the full label, suffix included.
        item.Value = "132097"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 35267, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Armenian Eastern"
        item.Value = "1067"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 35378, 64, False})
        Return item
    End Function

    ''' <summary>
    ''' "Armenian Eastern", "Armenian Phonetic", "Armenian Typewriter" and "Armenian Western" each
    ''' carry a distinct Value. Changing one label's text does not change which Value it reports.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Armenian Phonetic"
        item.Value = "132139"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 35484, 67, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control217() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Armenian Typewriter"
        item.Value = "197675"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 35593, 69, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control218() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Armenian Western"
        item.Value = "66603"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 35704, 65, False})
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        ' The label here includes " - Inscript" in its text. Code that finds items by text must
        ' use this exact string.
        item.Text = "Assamese - Inscript"
        item.Value = "1101"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 35811, 67, False})
        Return item
    End Function

    ''' <summary>
    ''' "Azerbaijani (Standard)" is the last layout item built here. Like the others, its Text and
    ''' Value are fixed at build time.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As RadComboBoxItem
        Dim item As New RadComboBoxItem()
        item.ApplyStyleSheetSkin(Me)
        item.Text = "Azerbaijani (Standard)"
        item.Value = "66604"
        Me.__PageInspector_SetTraceData(New Object() {item, Nothing, 35920, 71, False})
        Return item
    End Function
End Class
End Namespace
