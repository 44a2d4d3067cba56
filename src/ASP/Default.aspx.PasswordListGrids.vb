Option Strict On
Option Explicit On


Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel2() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label2 = __ctrl
        ' Applying the stylesheet skin before any property is set lets the explicit assignments
        ' below override values from the skin; moving this call after them would let the skin
        ' overwrite them.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID makes the control reachable through FindControl and forms the base of its
        ' rendered client id, so it must stay equal to the name other page code looks up.
        __ctrl.ID = "Label2"
        __ctrl.Text = "Show the 'Actions' toolbar on the Passwords pages at the:"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26173, 115, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Returns a static HTML fragment that ends the bold run around the toolbar prompt and adds a
    ''' non-breaking space before the alert icon.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26288, 15, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the warning icon beside the toolbar setting and stores it in ShowActionsToolbarAlert;
    ''' it starts hidden, so nothing shows next to the radio list unless Visible is later set to
    ''' True.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowActionsToolbarAlert() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.ShowActionsToolbarAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowActionsToolbarAlert"
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        ' An ASP.NET control with Visible set to False renders no markup at all, so the image and
        ' tooltip reach the browser only after Visible is switched on.
        __ctrl.Visible = False
        ' The tooltip is the only text attached to the icon, since no AlternateText is set on it.
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26303, 208, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' A line break plus indentation that puts the radio list on its own line below the prompt.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control157() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26511, 40, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First toolbar option, value "1"; its Selected flag makes "Bottom" the checked choice when
    ''' the list first renders, before any other code changes the selection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "1"
        __ctrl.Selected = True
        __ctrl.Text = "Bottom"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Second option; picking "Top" makes the list's SelectedValue the string "2".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "2"
        __ctrl.Text = "Top"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Third option, for showing the toolbar in both places; its value is "3".
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As Global.System.Web.UI.WebControls.ListItem
        Dim __ctrl As New Global.System.Web.UI.WebControls.ListItem()
        __ctrl.Value = "3"
        __ctrl.Text = "Bottom & Top"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the radio list's item collection. The Add order is both the left-to-right display
    ''' order and the SelectedIndex order: Bottom is 0, Top is 1, and Bottom &amp; Top is 2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control158(ByVal __ctrl As Global.System.Web.UI.WebControls.ListItemCollection)
        __ctrl.Add(Me.__BuildControl__control159())
        __ctrl.Add(Me.__BuildControl__control160())
        __ctrl.Add(Me.__BuildControl__control161())
    End Sub

    ''' <summary>
    ''' Builds the toolbar placement radio list, stores it in ShowActionsToolbar so page code can
    ''' read the choice, and loads its three options.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlShowActionsToolbar() As Global.System.Web.UI.WebControls.RadioButtonList
        Dim __ctrl As New Global.System.Web.UI.WebControls.RadioButtonList()
        Me.ShowActionsToolbar = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ShowActionsToolbar"
        ' Horizontal repetition lays the three options out in one row instead of a vertical stack.
        __ctrl.RepeatDirection = Global.System.Web.UI.WebControls.RepeatDirection.Horizontal
        ' Items are loaded before the list is returned, so the caller always receives a fully
        ' populated list.
        Me.__BuildControl__control158(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26551, 413, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ends the toolbar block with blank lines and line breaks, then opens the bold run that wraps
    ''' the next prompt label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & "                                " & vbCrLf & "                                <br /><br />" & vbCrLf & "                                " & vbCrLf & "                                <strong>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 26964, 156, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the prompt for the default sort column on all password list grids and stores it in
    ''' Label4.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel4() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label4 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label4"
        __ctrl.Text = "On all Password List screens, sort the grid by the following column:"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27120, 126, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ends the bold run around Label4 and puts a non-breaking space before its alert icon.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control163() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27246, 15, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the hidden warning icon for the grid sort setting. It uses the same image, alignment
    ''' and tooltip as the toolbar icon and also starts invisible.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSortPasswordListGridsAlert() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.SortPasswordListGridsAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SortPasswordListGridsAlert"
        ' Visible is set before ImageUrl here, the reverse of the toolbar icon. The order has no
        ' effect because none of these assignments depends on another.
        __ctrl.Visible = False
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27261, 211, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Moves the sort combo box onto the line below its prompt.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control164() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27472, 40, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first sort choice, for no default sort. Its Value is empty, which sets it apart
    ''' from every column choice, where Value repeats the Text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control166() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Do not sort by default"
        ' Italic text visually separates this choice from the column names listed after the
        ' separator.
        __ctrl.Font.Italic = True
        __ctrl.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27776, 85, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the divider item placed between the no-sort choice and the column names.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control167() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = ""
        ' IsSeparator makes the combo box draw this item as a divider the user cannot pick, so it
        ' never becomes the selected value.
        __ctrl.IsSeparator = True
        __ctrl.CssClass = "BaseColor"
        ' The raw style attribute fixes the divider at 10 pixels high. The !important flag lets it
        ' win over height rules from the combo box skin's stylesheet.
        DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27903, 108, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Column choice whose Text and Value are both "Title", so SelectedValue returns exactly the
    ''' displayed name; the same pattern holds for every column item down to GenericField10.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control168() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Title"
        __ctrl.Value = "Title"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28053, 54, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' UserName choice; its Value matches its Text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control169() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "UserName"
        __ctrl.Value = "UserName"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28149, 60, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Description choice, built the same way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control170() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Description"
        __ctrl.Value = "Description"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28251, 66, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' URL choice, built the same way.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control171() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "URL"
        __ctrl.Value = "URL"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28359, 50, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' ExpiryDate choice, the last of the five named columns before the numbered generic fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control172() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "ExpiryDate"
        __ctrl.Value = "ExpiryDate"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28451, 64, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First of ten numbered choices, GenericField1 through GenericField10, each built with
    ''' matching Text and Value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control173() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField1"
        __ctrl.Value = "GenericField1"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28557, 70, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control174() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField2"
        __ctrl.Value = "GenericField2"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28669, 70, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control175() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField3"
        __ctrl.Value = "GenericField3"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28781, 70, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control176() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField4"
        __ctrl.Value = "GenericField4"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 28893, 70, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control177() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField5"
        __ctrl.Value = "GenericField5"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29005, 70, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control178() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField6"
        __ctrl.Value = "GenericField6"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29117, 70, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control179() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField7"
        __ctrl.Value = "GenericField7"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29229, 70, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control180() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField8"
        __ctrl.Value = "GenericField8"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29341, 70, False})
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control181() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField9"
        __ctrl.Value = "GenericField9"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29453, 70, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Last generic field. Because "GenericField10" begins with "GenericField1", any code comparing
    ''' values must compare the whole string, not a prefix.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control182() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "GenericField10"
        __ctrl.Value = "GenericField10"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29565, 72, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Loads 17 items in display order: the no-sort choice, the separator, five named columns
    ''' (Title, UserName, Description, URL, ExpiryDate), then GenericField1 to GenericField10.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control165(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)
        __ctrl.Add(Me.__BuildControl__control166())
        __ctrl.Add(Me.__BuildControl__control167())
        __ctrl.Add(Me.__BuildControl__control168())
        __ctrl.Add(Me.__BuildControl__control169())
        __ctrl.Add(Me.__BuildControl__control170())
        __ctrl.Add(Me.__BuildControl__control171())
        __ctrl.Add(Me.__BuildControl__control172())
        __ctrl.Add(Me.__BuildControl__control173())
        __ctrl.Add(Me.__BuildControl__control174())
        __ctrl.Add(Me.__BuildControl__control175())
        __ctrl.Add(Me.__BuildControl__control176())
        __ctrl.Add(Me.__BuildControl__control177())
        __ctrl.Add(Me.__BuildControl__control178())
        __ctrl.Add(Me.__BuildControl__control179())
        __ctrl.Add(Me.__BuildControl__control180())
        __ctrl.Add(Me.__BuildControl__control181())
        __ctrl.Add(Me.__BuildControl__control182())
    End Sub

    ''' <summary>
    ''' Builds the default sort combo box for password list grids, stores it in
    ''' SortPasswordListGrids, and fills it through control165.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSortPasswordListGrids() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBox()
        Me.SortPasswordListGrids = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SortPasswordListGrids"
        ' Skin selects the combo box's own visual theme by name; it is separate from the page
        ' stylesheet skin applied just above.
        __ctrl.Skin = "Metro"
        ' Fixed 420-pixel width for the closed box; MaxHeight below caps the opened list at 300
        ' pixels.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(420.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Each change of selection posts the page back at once. With CausesValidation set to
        ' False, that postback runs no validators, so an invalid field elsewhere on the page
        ' cannot block it.
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        __ctrl.MaxHeight = New Global.System.Web.UI.WebControls.Unit(300.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' The top padding is written as a raw style attribute, so it renders exactly as given on
        ' the control's outer element.
        DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "padding-top: 5px;")
        Me.__BuildControl__control165(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 27512, 2227, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds blank lines and three line breaks after the list-grid sort box, then opens the bold run
    ''' for Label7.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control183() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "                                <br /><br /><br />" & vbCrLf & "                                " & vbCrLf & "                                <strong>")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29739, 130, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the prompt for the default sort column of the Passwords Home search and favorites
    ''' grids, stored in Label7.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlLabel7() As Global.System.Web.UI.WebControls.Label
        Dim __ctrl As New Global.System.Web.UI.WebControls.Label()
        Me.Label7 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "Label7"
        __ctrl.Text = "On the Passwords Home screen, sort the Search Results and Favorite Passwords grids by the following column:"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 29869, 165, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Ends the bold run around Label7 and adds a non-breaking space before its alert icon.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control184() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("</strong>&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30034, 15, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Hidden warning icon for the Home grid sort setting, stored in SortHomeFolderGridsAlert. It
    ''' uses the same pattern as the other two alert icons.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlSortHomeFolderGridsAlert() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As New Global.System.Web.UI.WebControls.Image()
        Me.SortHomeFolderGridsAlert = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "SortHomeFolderGridsAlert"
        __ctrl.Visible = False
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        __ctrl.ImageAlign = Global.System.Web.UI.WebControls.ImageAlign.AbsBottom
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30049, 209, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' A line break that places the Home grid sort box under its prompt.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control185() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As New Global.System.Web.UI.LiteralControl("<br />" & vbCrLf & "                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30258, 40, True})
        Return __ctrl
    End Function

    ''' <summary>
    ''' First choice for the Home grids sort list. Like the list-grid version, it has an empty Value
    ''' and italic text to mean no default sort.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control187() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Do not sort by default"
        __ctrl.Font.Italic = True
        __ctrl.Value = ""
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30560, 85, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' A separate divider instance for the Home grids list, set up exactly like the one in the
    ''' list-grid combo box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control188() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = ""
        __ctrl.IsSeparator = True
        __ctrl.CssClass = "BaseColor"
        DirectCast(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "height: 10px !important;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30687, 108, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' Title choice for the Home grids list, with Value equal to Text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control189() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Title"
        __ctrl.Value = "Title"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30837, 54, False})
        Return __ctrl
    End Function

    ''' <summary>
    ''' UserName choice for the Home grids list, with Value equal to Text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control190() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As New Global.Telerik.Web.UI.RadComboBoxItem()
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "UserName"
        __ctrl.Value = "UserName"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 30933, 60, False})
        Return __ctrl
    End Function

End Class
End Namespace
