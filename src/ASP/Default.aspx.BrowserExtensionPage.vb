Option Strict On
Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class preferences_default_aspx
    Inherits Global.preferences_default

    ''' <summary>
    ''' Builds the controls of a preferences page section: the browser extension tab, the multi-page
    ''' container that holds every tab, the save buttons and the validators for several numeric
    ''' inputs. Each builder creates one control, sets its properties and returns it. Parent
    ''' builders attach children through IParserAccessor.AddParsedSubObject in render order, with
    ''' literal markup between the controls. The browser extension view holds logout settings, a URL
    ''' box with an add button and a RadGrid whose rows each get an action menu and an HTML-encoded
    ''' URL cell. Several builders also store their control in page fields such as RadGrid1,
    ''' BrowserExtensionPage and SaveButton, so event handlers can reach the same instances.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControl__control641() As Telerik.Web.UI.RadMenu
        Dim menu As Telerik.Web.UI.RadMenu = New Telerik.Web.UI.RadMenu()
        ' Setting TemplateControl to the page makes the menu resolve its client and server handler
        ' names against this page, even though it is created inside a grid row template.
        menu.TemplateControl = Me
        menu.ApplyStyleSheetSkin(Me)
        menu.ID = "RadMenu1"
        menu.Skin = "Metro"
        ' The inline style is written as a raw HTML attribute, so it is emitted as given instead
        ' of being merged with the skin's style properties.
        CType(menu, IAttributeAccessor).SetAttribute("style", "padding-left: 15px; z-index: 10;")
        ' The client function named here runs on each item click before any postback and can
        ' cancel it, so the server ItemClick handler only sees clicks it lets through.
        menu.OnClientItemClicking = "onGridMenuClicked1"
        menu.BorderColor = System.Drawing.Color.Transparent
        menu.BackColor = System.Drawing.Color.Transparent
        menu.ForeColor = System.Drawing.Color.Transparent
        menu.ClickToOpen = True
        ' Durations of 1 make the expand and collapse animations practically instant, so
        ' drop-downs open and close without a visible slide.
        menu.ExpandAnimation.Duration = 1
        menu.CollapseAnimation.Duration = 1
        CType(menu, IAttributeAccessor).SetAttribute("Value", "RootMenu")
        ' The root items are filled in before the ItemClick handler is attached, and before the
        ' menu is returned to the row template that adds it.
        __BuildControl__control642(menu.Items)
        AddHandler menu.ItemClick, AddressOf RadMenu1_ItemClick
        Me.__PageInspector_SetTraceData(New Object() {menu, Nothing, 114804, 1313, False})
        Return menu
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control646() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                            ")
        literal.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 116117, 62, True})
        Return literal
    End Function

    ''' <summary>
    ''' Used as the Actions column's item template, so it runs once for each grid row, and each row
    ''' gets its own menu instance. The children must be added in this order (whitespace, menu,
    ''' whitespace), because they render in the order added.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Sub __BuildControl__control639(__ctrl As Control)
        Dim leadingLiteral As LiteralControl = __BuildControl__control640()
        Dim menu As Telerik.Web.UI.RadMenu
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(leadingLiteral)
        menu = __BuildControl__control641()
        parser.AddParsedSubObject(menu)
        trailingLiteral = __BuildControl__control646()
        parser.AddParsedSubObject(trailingLiteral)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control638() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        ' Passing Nothing as the extract method means the template only renders; it gives no
        ' values back for two-way binding.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control639), Nothing)
        column.UniqueName = "ActionsColumn"
        column.HeaderText = "Actions"
        ' The Actions cells hold only a menu, so the column is left out of the grid's filter row.
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        ' Header and item widths are both fixed at 60 px, so the narrow column keeps the same
        ' width in the header and the body.
        column.HeaderStyle.Width = New Unit(60.0R, UnitType.Pixel)
        column.ItemStyle.Width = New Unit(60.0R, UnitType.Pixel)
        Return column
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control649() As DataBoundLiteralControl
        ' Two static strings and one data-bound slot: output is static 0, then bound value 0, then
        ' static 1, so the URL text sits between two whitespace runs.
        Dim literal As DataBoundLiteralControl = New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                    ")
        literal.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control649
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 116597, 207, False})
        Return literal
    End Function

    ''' <summary>
    ''' Runs on each row's DataBinding. The binding container is the GridItem, whose DataItem holds
    ''' that row's record.
    ''' </summary>
    Public Sub __DataBind__control649(sender As Object, e As EventArgs)
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' An empty URL becomes "&nbsp;" so the cell keeps its height; any other value is
        ' HTML-encoded, so "a<b" shows as "a&lt;b". IIf evaluates both branches, so Me.Eval("URL")
        ' runs even when the URL is empty.
        target.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(Container.DataItem, "URL").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("URL").ToString())), CultureInfo.CurrentCulture))
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control648(__ctrl As Control)
        Dim literal As DataBoundLiteralControl = __BuildControl__control649()
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(literal)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControl__control647() As Telerik.Web.UI.GridTemplateColumn
        Dim column As Telerik.Web.UI.GridTemplateColumn = New Telerik.Web.UI.GridTemplateColumn()
        ' The URL column also uses a template, so the cell output comes from the data-binding
        ' handler and not from DataField.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control648), Nothing)
        column.UniqueName = "URL"
        ' DataField and SortExpression still name "URL", so the grid can sort and filter this
        ' template column on that field.
        column.DataField = "URL"
        column.SortExpression = "URL"
        column.HeaderText = "URL"
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        ' Sets the width of the filter text box for this column in the filter row to 565 px.
        column.FilterControlWidth = New Unit(565.0R, UnitType.Pixel)
        Return column
    End Function

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control633(__ctrl As Telerik.Web.UI.GridColumnCollection)
        ' Columns show left to right in the order they are added: the column from
        ' __BuildControl__control634, then Actions, then URL.
        Dim selectColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control634()
        __ctrl.Add(selectColumn)
        Dim actionsColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control638()
        __ctrl.Add(actionsColumn)
        Dim urlColumn As Telerik.Web.UI.GridTemplateColumn = __BuildControl__control647()
        __ctrl.Add(urlColumn)
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control632(__ctrl As Telerik.Web.UI.GridTableView)
        ' SettingID and URL are the row keys on the server. ClientDataKeyNames exposes the same
        ' two values to client script for each row.
        __ctrl.DataKeyNames = New String() {"SettingID", "URL"}
        __ctrl.ClientDataKeyNames = New String() {"SettingID", "URL"}
        ' NextPrev paging shows only previous and next controls, with no page number links.
        __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrev
        __BuildControl__control633(__ctrl.Columns)
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control650(__ctrl As Telerik.Web.UI.GridGroupingSettings)
        ' Turning case sensitivity off makes the grid's string grouping and filtering ignore
        ' letter case, so "Example" and "example" match.
        __ctrl.CaseSensitive = False
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control652(__ctrl As Telerik.Web.UI.GridSelecting)
        ' Clicking a row does not select it, so the per-row menu is how the user acts on a row.
        __ctrl.AllowRowSelect = False
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control653(__ctrl As Telerik.Web.UI.GridResizing)
        ' AllowResizeToFit lets a header double-click size a column to its content.
        ' AllowColumnResize allows drag resizing, while row resizing stays off.
        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        ' With ResizeGridOnColumnResize off, the grid keeps its total width when a column is
        ' resized. Real-time resize is off too, so the new width is applied when the drag ends.
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control651(__ctrl As Telerik.Web.UI.GridClientSettings)
        ' Headers can be dragged to reorder columns, but with ReorderColumnsOnClient off the new
        ' order is applied through a server round trip, not only in the browser.
        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        ' Reorder moves the dragged column to the drop point and shifts the others, instead of
        ' swapping the two columns.
        __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        __BuildControl__control652(__ctrl.Selecting)
        __BuildControl__control653(__ctrl.Resizing)
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control655(__ctrl As Telerik.Web.UI.AnimationSettings)
        ' The filter menu closes with an OutQuint easing over 200 ms.
        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint
        __ctrl.Duration = 200
    End Sub

    <DebuggerNonUserCode>
    Private Sub __BuildControl__control654(__ctrl As Telerik.Web.UI.GridFilterMenu)
        __ctrl.Skin = "Metro"
        __ctrl.EnableTheming = True
        __BuildControl__control655(__ctrl.CollapseAnimation)
    End Sub

    <DebuggerNonUserCode>
    Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
        Dim grid As Telerik.Web.UI.RadGrid = New Telerik.Web.UI.RadGrid()
        ' The field is set before any property is configured, so page code that reads RadGrid1
        ' gets this same instance.
        RadGrid1 = grid
        grid.ApplyStyleSheetSkin(Me)
        grid.ID = "RadGrid1"
        grid.AllowPaging = True
        grid.AllowSorting = True
        grid.Skin = "Metro"
        grid.AutoGenerateColumns = False
        ' This is written only as an HTML attribute. Drag resizing itself comes from the resizing
        ' settings applied further down.
        CType(grid, IAttributeAccessor).SetAttribute("AllowColumnResize", "True")
        grid.ShowHeader = True
        grid.AllowFilteringByColumn = True
        ' With AllowPaging on, ten rows show per page.
        grid.PageSize = 10
        grid.ShowStatusBar = True
        ' With LINQ expressions off, the grid builds its sorting and filtering expressions without
        ' LINQ.
        grid.EnableLinqExpressions = False
        ' The table view gets its keys, pager and columns before the grouping, client and filter
        ' menu settings are applied. Each helper changes a sub-object the grid already owns and
        ' creates nothing new.
        __BuildControl__control632(grid.MasterTableView)
        __BuildControl__control650(grid.GroupingSettings)
        __BuildControl__control651(grid.ClientSettings)
        __BuildControl__control654(grid.FilterMenu)
        Me.__PageInspector_SetTraceData(New Object() {grid, Nothing, 113482, 4584, False})
        Return grid
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control656() As LiteralControl
        ' This markup closes a fieldset and a div, so it has to stay the last child of the page
        ' view. Anything added after it would render outside those elements.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                </fieldset>" & vbCrLf & "                                <br /><br />" & vbCrLf & "                            </div>" & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 118066, 153, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlBrowserExtensionPage() As Telerik.Web.UI.RadPageView
        Dim page As Telerik.Web.UI.RadPageView = New Telerik.Web.UI.RadPageView()
        ' Stored in BrowserExtensionPage so page code can reach this view. The locals are declared
        ' in a different order than they are added, and the add order below is what sets the
        ' layout.
        BrowserExtensionPage = page
        page.ApplyStyleSheetSkin(Me)
        page.ID = "BrowserExtensionPage"
        Dim openingLiteral As LiteralControl = __BuildControl__control618()
        Dim urlTextBox As TextBox
        Dim afterUrlLiteral As LiteralControl
        Dim addButton As LinkButton
        Dim afterAddLiteral As LiteralControl
        Dim grid As Telerik.Web.UI.RadGrid
        Dim closingLiteral As LiteralControl
        Dim div1 As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim afterDivLiteral As LiteralControl
        Dim autoLogoutAfterClose As RadioButtonList
        Dim afterCloseLiteral As LiteralControl
        Dim autoLogoutIdle As TextBox
        Dim afterIdleLiteral As LiteralControl
        Dim systemSettingsApplied As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim afterSettingsLiteral As LiteralControl
        Dim parser As IParserAccessor = page
        ' The controls render top to bottom in this order: opening markup, Div1, the close-logout
        ' radio list, the idle-logout box, the system-settings element, the URL box, the add
        ' button, the grid, then the closing markup. Each literal between them holds the markup
        ' that separates the controls.
        parser.AddParsedSubObject(openingLiteral)
        div1 = __BuildControlDiv1()
        parser.AddParsedSubObject(div1)
        afterDivLiteral = __BuildControl__control620()
        parser.AddParsedSubObject(afterDivLiteral)
        autoLogoutAfterClose = __BuildControlBEAutoLogoutAfterClose()
        parser.AddParsedSubObject(autoLogoutAfterClose)
        afterCloseLiteral = __BuildControl__control624()
        parser.AddParsedSubObject(afterCloseLiteral)
        autoLogoutIdle = __BuildControlBEAutoLogoutIdle()
        parser.AddParsedSubObject(autoLogoutIdle)
        afterIdleLiteral = __BuildControl__control625()
        parser.AddParsedSubObject(afterIdleLiteral)
        systemSettingsApplied = __BuildControlBrowserSystemSettingsApplied()
        parser.AddParsedSubObject(systemSettingsApplied)
        afterSettingsLiteral = __BuildControl__control628()
        parser.AddParsedSubObject(afterSettingsLiteral)
        urlTextBox = __BuildControlURL()
        parser.AddParsedSubObject(urlTextBox)
        afterUrlLiteral = __BuildControl__control629()
        parser.AddParsedSubObject(afterUrlLiteral)
        addButton = __BuildControlAddButton()
        parser.AddParsedSubObject(addButton)
        afterAddLiteral = __BuildControl__control631()
        parser.AddParsedSubObject(afterAddLiteral)
        ' The grid is built last, after the URL box and add button, so it renders below them.
        grid = __BuildControlRadGrid1()
        parser.AddParsedSubObject(grid)
        closingLiteral = __BuildControl__control656()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {page, Nothing, 110068, 8173, False})
        Return page
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control657() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                    <!-- End of Browser Extension Tab -->                                              " & vbCrLf & vbCrLf & "                        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 118241, 135, True})
        Return literal
    End Function

    ''' <summary>
    ''' Builds the tab container. Each page view builder runs fully, including its own children,
    ''' before the next one is added.
    ''' </summary>
    <DebuggerNonUserCode>
    Private Function __BuildControlRadMultiPage1() As Telerik.Web.UI.RadMultiPage
        Dim multiPage As Telerik.Web.UI.RadMultiPage = New Telerik.Web.UI.RadMultiPage()
        RadMultiPage1 = multiPage
        multiPage.ApplyStyleSheetSkin(Me)
        multiPage.ID = "RadMultiPage1"
        ' The first RadPageView added below is the home page, so index 0 is the home page view,
        ' shown when the page first loads.
        multiPage.SelectedIndex = 0
        Dim openingLiteral As LiteralControl
        Dim authenticationPage As Telerik.Web.UI.RadPageView
        Dim afterAuthenticationLiteral As LiteralControl
        Dim mobilePage As Telerik.Web.UI.RadPageView
        Dim afterMobileLiteral As LiteralControl
        Dim browserPage As Telerik.Web.UI.RadPageView
        Dim closingLiteral As LiteralControl
        Dim homePageView As Telerik.Web.UI.RadPageView
        Dim afterHomeLiteral As LiteralControl
        Dim remoteSessionPage As Telerik.Web.UI.RadPageView
        Dim afterRemoteLiteral As LiteralControl
        Dim miscellaneousPageView As Telerik.Web.UI.RadPageView
        Dim afterMiscellaneousLiteral As LiteralControl
        Dim colorThemePageView As Telerik.Web.UI.RadPageView
        Dim afterColorLiteral As LiteralControl
        Dim parser As IParserAccessor
        ' The width is fixed at 1095 px, while the height is 100% of the parent element.
        multiPage.Width = New Unit(1095.0R, UnitType.Pixel)
        multiPage.Height = New Unit(100.0R, UnitType.Percentage)
        multiPage.CssClass = "multiPage"
        openingLiteral = __BuildControl__control103()
        parser = multiPage
        parser.AddParsedSubObject(openingLiteral)
        ' The page views are added in this order: home, remote session launcher, miscellaneous,
        ' color theme, authentication options, mobile access, browser extension. Positional
        ' indexes into the page views follow this order.
        homePageView = __BuildControlHomePage()
        parser.AddParsedSubObject(homePageView)
        afterHomeLiteral = __BuildControl__control128()
        parser.AddParsedSubObject(afterHomeLiteral)
        remoteSessionPage = __BuildControlRemoteSessionLauncherPage()
        parser.AddParsedSubObject(remoteSessionPage)
        afterRemoteLiteral = __BuildControl__control137()
        parser.AddParsedSubObject(afterRemoteLiteral)
        miscellaneousPageView = __BuildControlMiscellaneousPage()
        parser.AddParsedSubObject(miscellaneousPageView)
        afterMiscellaneousLiteral = __BuildControl__control412()
        parser.AddParsedSubObject(afterMiscellaneousLiteral)
        colorThemePageView = __BuildControlColorThemePage()
        parser.AddParsedSubObject(colorThemePageView)
        afterColorLiteral = __BuildControl__control470()
        parser.AddParsedSubObject(afterColorLiteral)
        authenticationPage = __BuildControlAuthenticationOptionsPage()
        parser.AddParsedSubObject(authenticationPage)
        afterAuthenticationLiteral = __BuildControl__control600()
        parser.AddParsedSubObject(afterAuthenticationLiteral)
        mobilePage = __BuildControlMobileAccessPage()
        parser.AddParsedSubObject(mobilePage)
        afterMobileLiteral = __BuildControl__control617()
        parser.AddParsedSubObject(afterMobileLiteral)
        ' The browser extension view is added last, and its closing comment literal follows it.
        browserPage = __BuildControlBrowserExtensionPage()
        parser.AddParsedSubObject(browserPage)
        closingLiteral = __BuildControl__control657()
        parser.AddParsedSubObject(closingLiteral)
        Me.__PageInspector_SetTraceData(New Object() {multiPage, Nothing, 14565, 103834, False})
        Return multiPage
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control658() As LiteralControl
        ' Opens a div with a 945 px left padding and no wrapping, which holds the Save and Save &
        ' Close buttons on one line. The literal built by __BuildControl__control662 closes it.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "     " & vbCrLf & "                <div style=""padding-top:10px; padding-left: 945px; white-space: nowrap !important;"">" & vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 118399, 131, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control659() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("Save")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 118636, 4, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSaveButton() As LinkButton
        Dim button As LinkButton = New LinkButton()
        ' The field is set before configuration so click handlers and page code use this instance.
        SaveButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveButton"
        button.CssClass = "stLink2"
        ' The client script runs first. If checkPageValid returns false, the browser cancels the
        ' postback and the server click never fires.
        button.OnClientClick = "return checkPageValid()"
        Dim caption As LiteralControl = __BuildControl__control659()
        Dim parser As IParserAccessor = button
        ' The literal "Save" is added as the only child, so it is the link's visible text.
        parser.AddParsedSubObject(caption)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 118530, 127, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control660() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                    ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 118657, 22, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control661() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl("Save & Close")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 118790, 12, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlSaveCloseButton() As LinkButton
        Dim button As LinkButton = New LinkButton()
        SaveCloseButton = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "SaveCloseButton"
        button.CssClass = "stLink2"
        ' Uses the same client check as SaveButton, so both buttons are blocked by the same client
        ' result.
        button.OnClientClick = "return checkPageValid()"
        Dim caption As LiteralControl = __BuildControl__control661()
        Dim parser As IParserAccessor = button
        parser.AddParsedSubObject(caption)
        Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 118679, 140, False})
        Return button
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control662() As LiteralControl
        ' Closes the button div and one more enclosing div, so it must follow the buttons.
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                </div>" & vbCrLf & "            </div>" & vbCrLf & vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 118819, 56, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator1() As RegularExpressionValidator
        Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator1 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator1"
        validator.ControlToValidate = "MobileMaxRecords"
        ' Display None renders no message next to the field. ErrorMessage is only the text a
        ' validation summary would list.
        validator.Display = ValidatorDisplay.None
        ' The whole input must match: an optional plus, a first digit from 1 to 9, more digits,
        ' then optionally a dot followed only by zeros. So "25", "+3" and "5.00" pass, while "0",
        ' "2.5" and "-4" fail. An empty box is not checked by this validator.
        validator.ValidationExpression = "^[+]?[1-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the number of search records to return"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 118875, 306, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control663() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 119181, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator2() As RegularExpressionValidator
        Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator2 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator2"
        validator.ControlToValidate = "MobileAccessPin"
        validator.Display = ValidatorDisplay.None
        ' Same pattern, except the first digit may be 0. So "0" and "0042" pass, while "1.5" and
        ' "-1" still fail.
        validator.ValidationExpression = "^[+]?[0-9]\d*\.?[0]*$"
        validator.ErrorMessage = "Please enter a positive integer value for the Mobile Pin Number"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 119191, 288, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control664() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 119479, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator3() As RegularExpressionValidator
        Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator3 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator3"
        validator.ControlToValidate = "TOTPClockDrift"
        validator.Display = ValidatorDisplay.None
        ' The validator requires the match to cover the whole input, so in effect this accepts
        ' only digit strings. "30" passes, while "-30" and "3 0" fail because the match would not
        ' span the entire text.
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the TOTP Clock Drift setting"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 119489, 280, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control665() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 119769, 10, True})
        Return literal
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControlRegularExpressionValidator4() As RegularExpressionValidator
        Dim validator As RegularExpressionValidator = New RegularExpressionValidator()
        RegularExpressionValidator4 = validator
        validator.ApplyStyleSheetSkin(Me)
        validator.ID = "RegularExpressionValidator4"
        validator.ControlToValidate = "TOTPTimeStep"
        validator.Display = ValidatorDisplay.None
        ' Same digits-only rule as the clock drift check: "60" passes, "6.0" fails, and an empty
        ' box is not checked here.
        validator.ValidationExpression = "\b\d+\b"
        validator.ErrorMessage = "Please enter a positive integer value for the TOTP Time Step setting"
        Me.__PageInspector_SetTraceData(New Object() {validator, Nothing, 119779, 276, False})
        Return validator
    End Function

    <DebuggerNonUserCode>
    Private Function __BuildControl__control666() As LiteralControl
        Dim literal As LiteralControl = New LiteralControl(vbCrLf & "        ")
        Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 120055, 10, True})
        Return literal
    End Function
End Class
End Namespace
