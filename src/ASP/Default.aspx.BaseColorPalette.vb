Imports System.Web
Imports System.Web.Caching
Imports System.Web.Security
Imports System.Web.SessionState
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.WebControls.WebControl
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    '''<summary>
    '''__BuildControl__control418 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control418() As System.Web.UI.LiteralControl

        ' Each builder method creates a new control every time it is called and returns it without
        ' attaching it to anything. The caller decides the parent and the position, so calling a
        ' builder twice gives two independent controls.
        Dim __ctrl As System.Web.UI.LiteralControl

        ' The string is written out as-is at render time, and ChrW(13) & ChrW(10) produces a
        ' carriage return plus line feed. The text puts two line breaks and a bold "Color Palette"
        ' caption ahead of whatever the caller places next; none of its HTML is checked here.
        __ctrl = New System.Web.UI.LiteralControl("<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <strong>Color" & _
                                 " Palette</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")
        ' The control is passed as the first element of an Object array. In this file the final
        ' Boolean is True for every builder that returns a LiteralControl and False for every
        ' other builder, so a new builder should follow the same pattern.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 57862, 150, True})
        ' The caller gets the ready literal and chooses its parent.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control419 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control419() As System.Web.UI.LiteralControl

        ' This literal has no tags, so it adds nothing visible.
        Dim __ctrl As System.Web.UI.LiteralControl

        ' The literal holds only a CR LF and indentation, so it changes nothing visible in the
        ' HTML. It keeps the rendered source laid out the way the markup was, and dropping it
        ' would only alter the page's source text.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")
        ' True again, matching the literal convention noted for the caption above.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58076, 58, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control421 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control421() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        ' A new item object is created on each call, so each item collection that receives one
        ' owns a distinct instance.
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        ' The page's style sheet theme skin is applied first, so the Text and Value assigned next
        ' override anything the skin supplies. Moving this call below the assignments would let
        ' the skin values win instead.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Text is what the dropdown shows, and Value is what server code reads back from the
        ' selection. Every palette item here uses the same string for both, so code that compares
        ' SelectedValue and code that compares the displayed text both see a name such as "Apex".
        __ctrl.Text = "Apex"
        __ctrl.Value = "Apex"
        ' The final False follows the convention for items and other controls that are not
        ' literals.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58389, 52, False})
        ' The item is returned unattached; the collection helper adds it in order.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control422 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control422() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        ' The second item follows the same pattern: a fresh instance, the skin applied, then a
        ' text and value pair that are the same.
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Aspect"
        __ctrl.Value = "Aspect"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58503, 56, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control423 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control423() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "Civic" is shown and posted under the same string.
        __ctrl.Text = "Civic"
        __ctrl.Value = "Civic"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58621, 54, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control424 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control424() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Display text and value stay identical here too, so a lookup by either one finds
        ' "Concourse".
        __ctrl.Text = "Concourse"
        __ctrl.Value = "Concourse"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58737, 62, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control425 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control425() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Equity"
        __ctrl.Value = "Equity"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58861, 56, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control426 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control426() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "Flow" keeps the same rule of one string for both display and value.
        __ctrl.Text = "Flow"
        __ctrl.Value = "Flow"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58979, 52, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control427 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control427() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Foundry"
        __ctrl.Value = "Foundry"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59093, 58, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control428 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control428() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The list stays in alphabetical order: "Median" falls between "Foundry" and "Metro".
        __ctrl.Text = "Median"
        __ctrl.Value = "Median"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59213, 56, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control429 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control429() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Metro"
        __ctrl.Value = "Metro"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59331, 54, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control430 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control430() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "Module" follows "Metro" in the alphabetical sequence.
        __ctrl.Text = "Module"
        __ctrl.Value = "Module"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59447, 56, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control431 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control431() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Office"
        __ctrl.Value = "Office"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59565, 56, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control432 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control432() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The display text and the posted value are both "Opulent".
        __ctrl.Text = "Opulent"
        __ctrl.Value = "Opulent"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59683, 58, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control433 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control433() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Oriel"
        __ctrl.Value = "Oriel"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59803, 54, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control434 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control434() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Origin"
        __ctrl.Value = "Origin"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 59919, 56, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control435 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control435() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "Paper" comes after "Origin" in the same alphabetical run.
        __ctrl.Text = "Paper"
        __ctrl.Value = "Paper"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60037, 54, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control436 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control436() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Solstice"
        __ctrl.Value = "Solstice"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60153, 60, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control437 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control437() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Technic"
        __ctrl.Value = "Technic"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60275, 58, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control438 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control438() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "Trek" sits between "Technic" and "Urban".
        __ctrl.Text = "Trek"
        __ctrl.Value = "Trek"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60395, 52, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control439 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control439() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Urban"
        __ctrl.Value = "Urban"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60509, 54, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control440 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control440() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "Verve" is the last palette in the list.
        __ctrl.Text = "Verve"
        __ctrl.Value = "Verve"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60625, 54, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control420 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control420(ByVal __ctrl As Telerik.Web.UI.RadComboBoxItemCollection)

        ' One local variable is reused for every item because the collection keeps its own
        ' reference once Add returns.
        Dim child As Telerik.Web.UI.RadComboBoxItem

        ' Items are appended in call order, and the dropdown lists them in that order. Builders
        ' 421 through 440 give twenty entries running alphabetically from Apex to Verve. A new
        ' palette needs its own builder plus an Add call at the right position, and a duplicate
        ' Value would create two entries that SelectedValue cannot tell apart.
        child = Me.__BuildControl__control421
        __ctrl.Add(child)

        child = Me.__BuildControl__control422
        __ctrl.Add(child)

        child = Me.__BuildControl__control423
        __ctrl.Add(child)

        child = Me.__BuildControl__control424
        __ctrl.Add(child)

        child = Me.__BuildControl__control425
        __ctrl.Add(child)

        child = Me.__BuildControl__control426
        __ctrl.Add(child)

        child = Me.__BuildControl__control427
        __ctrl.Add(child)

        child = Me.__BuildControl__control428
        __ctrl.Add(child)

        child = Me.__BuildControl__control429
        __ctrl.Add(child)

        child = Me.__BuildControl__control430
        __ctrl.Add(child)

        child = Me.__BuildControl__control431
        __ctrl.Add(child)

        child = Me.__BuildControl__control432
        __ctrl.Add(child)

        child = Me.__BuildControl__control433
        __ctrl.Add(child)

        child = Me.__BuildControl__control434
        __ctrl.Add(child)

        child = Me.__BuildControl__control435
        __ctrl.Add(child)

        child = Me.__BuildControl__control436
        __ctrl.Add(child)

        child = Me.__BuildControl__control437
        __ctrl.Add(child)

        child = Me.__BuildControl__control438
        __ctrl.Add(child)

        child = Me.__BuildControl__control439
        __ctrl.Add(child)

        child = Me.__BuildControl__control440
        ' "Verve" closes the list. Nothing in this method selects an item, so no entry is marked
        ' selected here.
        __ctrl.Add(child)

    End Sub


    '''<summary>
    '''__BuildControlBaseColorPalette control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBaseColorPalette() As Telerik.Web.UI.RadComboBox

        Dim __ctrl As Telerik.Web.UI.RadComboBox

        ' The dropdown is built completely, including its item list, before the panel receives it.
        __ctrl = New Telerik.Web.UI.RadComboBox
        ' The new instance goes into the page's BaseColorPalette field before any property is set.
        ' The field therefore refers to the same control that ends up inside the panel, and page
        ' code reaches the dropdown through it.
        Me.BaseColorPalette = __ctrl
        ' The theme skin is applied before ID, Skin and Width are set, so those explicit values
        ' take precedence over the skin.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID feeds the control's UniqueID, which is the name its posted selection is read back
        ' under on postback.
        __ctrl.ID = "BaseColorPalette"
        ' The Telerik skin name is set after the theme skin, so "Metro" is used no matter what the
        ' theme provides.
        __ctrl.Skin = "Metro"
        ' Unit.Parse turns "200px" into a Unit of 200 with UnitType.Pixel.
        __ctrl.Width = System.Web.UI.WebControls.Unit.Parse("200px")
        ' Each change of selection submits the page straight away instead of waiting for a button.
        ' CausesValidation set to False stops validators elsewhere on the page from blocking that
        ' submission.
        __ctrl.AutoPostBack = True
        __ctrl.CausesValidation = False
        ' The Items collection is filled last, by passing it to the helper that appends the twenty
        ' palette entries in order.
        Me.__BuildControl__control420(__ctrl.Items)
        ' The final False marks a control that is not a literal.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58134, 2687, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control441 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control441() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal adds two line breaks and a bold "Base Color:" caption. It separates the
        ' palette dropdown from the color picker inside the same panel.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <strong>Base" & _
                                 " Color:</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 60821, 202, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlBasePalettePreview control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBasePalettePreview() As Telerik.Web.UI.RadColorPicker

        Dim __ctrl As Telerik.Web.UI.RadColorPicker

        ' The picker is built in the same order as the dropdown: create the instance, store it in
        ' the field, apply the skin, then set explicit properties.
        __ctrl = New Telerik.Web.UI.RadColorPicker
        ' The field is assigned first, so page code that reads BasePalettePreview works with the
        ' instance placed in the panel.
        Me.BasePalettePreview = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BasePalettePreview"
        ' EnableCustomColor lets the user choose a color outside the preset swatches.
        __ctrl.EnableCustomColor = True
        __ctrl.Skin = "Metro"
        ' The preset is supplied as an integer cast to the ColorPreset enumeration rather than by
        ' member name. Visual Basic accepts such a cast for any integer.
        __ctrl.Preset = CType(7, Telerik.Web.UI.ColorPreset)
        ' The picker uses the same 200 pixel width as the palette dropdown.
        __ctrl.Width = System.Web.UI.WebControls.Unit.Parse("200px")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61023, 206, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control442 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control442() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal holds only a line break and indentation, placed after the picker and before
        ' the panel ends.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61229, 58, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlBaseColorPalettePanel control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlBaseColorPalettePanel() As Telerik.Web.UI.RadAjaxPanel

        Dim __ctrl As Telerik.Web.UI.RadAjaxPanel

        ' The AJAX panel is the container for the palette dropdown, its caption and the preview
        ' picker.
        __ctrl = New Telerik.Web.UI.RadAjaxPanel
        ' The panel is stored in its page field before children are added, so the field refers to
        ' the fully assembled panel once this method returns.
        Me.BaseColorPalettePanel = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "BaseColorPalettePanel"
        ' The panel is handled through IParserAccessor, so children go in through
        ' AddParsedSubObject. That is the same route the page parser uses for children written in
        ' markup.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim child As System.Web.UI.LiteralControl
        ' Children are added in rendering order: whitespace, the palette dropdown, the "Base
        ' Color:" caption, the preview picker, then trailing whitespace. Swapping two
        ' AddParsedSubObject calls swaps their places in the HTML.
        child = Me.__BuildControl__control419
        __parser.AddParsedSubObject(child)

        Dim paletteCombo As Telerik.Web.UI.RadComboBox
        ' Building the dropdown also fills its items, so it already holds all twenty palettes when
        ' it joins the panel.
        paletteCombo = Me.__BuildControlBaseColorPalette
        __parser.AddParsedSubObject(paletteCombo)

        Dim baseColorLiteral As System.Web.UI.LiteralControl
        baseColorLiteral = Me.__BuildControl__control441
        __parser.AddParsedSubObject(baseColorLiteral)

        Dim previewPicker As Telerik.Web.UI.RadColorPicker
        ' The picker is in the same RadAjaxPanel as the auto-postback dropdown. A partial refresh
        ' of that panel re-renders the dropdown and the picker together.
        previewPicker = Me.__BuildControlBasePalettePreview
        __parser.AddParsedSubObject(previewPicker)

        Dim trailingLiteral As System.Web.UI.LiteralControl
        trailingLiteral = Me.__BuildControl__control442
        __parser.AddParsedSubObject(trailingLiteral)

        ' The final False marks the panel as a container control, not a literal.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 58012, 3298, False})
        ' The returned panel holds five children, and the caller decides where it goes on the
        ' page.
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control443 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control443() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal closes the fieldset and table cell that hold the palette panel and adds an
        ' empty spacer cell 10 pixels wide. It then opens the next cell with a 475 by 310 pixel
        ' fieldset titled "Page Background Color" and an instruction sentence ending in a
        ' non-breaking space. The tags opened here are not closed in this literal.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                " & _
                                 "</fieldset>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=" & _
                                 """vertical-align: top; width: 10px""></td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & _
                                 "                              <fieldset style=""width: 475px; height: 310px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <legend class=""title"">Page Bac" & _
                                 "kground Color</legend>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    Please select the Page Background Color to use throughout Passwordstate.&nbsp;")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61310, 660, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlColorThemeAlert2 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlColorThemeAlert2() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        ' The alert icon is created hidden and configured entirely here.
        __ctrl = New System.Web.UI.WebControls.Image
        ' The field lets page code reach the icon and change its visibility later.
        Me.ColorThemeAlert2 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ColorThemeAlert2"
        ' The "~/" prefix is resolved against the application root, so the icon path does not
        ' depend on the folder the page is served from.
        __ctrl.ImageUrl = "~/images/red-info-16.png"
        ' AbsBottom aligns the bottom of the image with the lowest point of the surrounding text
        ' line.
        __ctrl.ImageAlign = System.Web.UI.WebControls.ImageAlign.AbsBottom
        ' An invisible control renders no HTML at all, so the icon and its tooltip appear only if
        ' other code sets Visible to True.
        __ctrl.Visible = False
        ' The tooltip is rendered as the image's title attribute. It tells the user that a
        ' security administrator has set this preference and it cannot be changed here.
        __ctrl.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 61970, 201, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control444 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control444() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal starts a borderless table with one row and its first top-aligned cell,
        ' captioned "Color Palette". The table, row and cell stay open for the controls and
        ' literals that follow.
        __ctrl = New System.Web.UI.LiteralControl("<br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <table style=""border: 0px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                        <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         " & _
                                 "                   <td style=""vertical-align: top;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            <st" & _
                                 "rong>Color Palette</strong>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                            ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62171, 405, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control445 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control445() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This literal is whitespace only, placed after the "Color Palette" caption inside the new
        ' cell.
        __ctrl = New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                                ")
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62646, 66, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control447 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control447() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        ' A second set of palette items starts here with the same names and values as the first
        ' list, from Apex onward. Each one is a new RadComboBoxItem rather than a reuse of the
        ' earlier instances.
        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Apex"
        __ctrl.Value = "Apex"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 62989, 52, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control448 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control448() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The second list follows the same alphabetical order, so "Aspect" comes right after
        ' "Apex", as in the first.
        __ctrl.Text = "Aspect"
        __ctrl.Value = "Aspect"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63111, 56, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control449 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control449() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Civic"
        __ctrl.Value = "Civic"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63237, 54, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control450 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control450() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' "Concourse" appears in the second list with the same text and value as its counterpart
        ' in the first.
        __ctrl.Text = "Concourse"
        __ctrl.Value = "Concourse"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63361, 62, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control451 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control451() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Equity"
        __ctrl.Value = "Equity"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63493, 56, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control452 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control452() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Flow"
        __ctrl.Value = "Flow"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63619, 52, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control453 control.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control453() As Telerik.Web.UI.RadComboBoxItem

        Dim __ctrl As Telerik.Web.UI.RadComboBoxItem

        __ctrl = New Telerik.Web.UI.RadComboBoxItem
        __ctrl.ApplyStyleSheetSkin(Me)
        ' Builders 447 through 453 match the first seven entries of the earlier list one for one,
        ' ending with "Foundry".
        __ctrl.Text = "Foundry"
        __ctrl.Value = "Foundry"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 63741, 58, False})
        Return __ctrl

    End Function

End Class
End Namespace
