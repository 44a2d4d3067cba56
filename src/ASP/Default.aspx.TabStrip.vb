Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

Namespace ASP
    Partial Public Class preferences_default_aspx
        Inherits Global.preferences_default

        ''' <summary>
        ''' Builds the first tab of the strip. ApplyStyleSheetSkin(Me) runs before Text is set, so
        ''' any skin from the page's style sheet theme is applied first and the explicit Text then
        ''' wins over it. The tab is passed to __PageInspector_SetTraceData and returned without a
        ''' parent; __BuildControl__control94 is what adds it to the strip's Tabs collection.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control95() As Telerik.Web.UI.RadTab
            Dim tab As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Passwords Tab"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 13703, 54, False})
            Return tab
        End Function

        ''' <summary>
        ''' Second tab. It follows the same create, skin, set Text, trace and return sequence as
        ''' __BuildControl__control95, and differs only in its Text and the values passed to
        ''' __PageInspector_SetTraceData.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control96() As Telerik.Web.UI.RadTab
            Dim tab As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Hosts Tab"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 13791, 50, False})
            Return tab
        End Function

        ''' <summary>
        ''' Third tab, built the same way. Its position comes only from the order of the Add calls
        ''' in __BuildControl__control94, not from anything set here.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control97() As Telerik.Web.UI.RadTab
            Dim tab As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Miscellaneous"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 13875, 54, False})
            Return tab
        End Function

        ''' <summary>
        ''' Fourth tab. It is skinned before Text is set so the label shown is always this literal
        ''' text, even if a theme skin supplies a Text value.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control98() As Telerik.Web.UI.RadTab
            Dim tab As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Color Theme"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 13963, 52, False})
            Return tab
        End Function

        ''' <summary>
        ''' Fifth tab, built with the same pattern as the others.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control99() As Telerik.Web.UI.RadTab
            Dim tab As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Authentication Options"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 14049, 63, False})
            Return tab
        End Function

        ''' <summary>
        ''' Sixth tab. Like the rest, it has no ID, value or page view set here, so code that tells
        ''' tabs apart can only use their index or their Text.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control100() As Telerik.Web.UI.RadTab
            Dim tab As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Mobile Access Options"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 14146, 62, False})
            Return tab
        End Function

        ''' <summary>
        ''' Seventh and last tab, added at index 6 by __BuildControl__control94.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control101() As Telerik.Web.UI.RadTab
            Dim tab As Telerik.Web.UI.RadTab = New Telerik.Web.UI.RadTab()
            tab.ApplyStyleSheetSkin(Me)
            tab.Text = "Browser Extension"
            Me.__PageInspector_SetTraceData(New Object() {tab, Nothing, 14242, 58, False})
            Return tab
        End Function

        ''' <summary>
        ''' Fills the strip's tab collection. Each builder is called and its tab added at once, so
        ''' the order of these calls sets each tab's index: the Passwords tab lands at index 0,
        ''' which is the tab SelectedIndex = 0 in __BuildControlRadTabStrip1 points to. Moving an
        ''' Add call changes which tab starts selected and the index any page code sees for that
        ''' tab.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control94(ByVal __ctrl As Telerik.Web.UI.RadTabCollection)
            Dim passwordsTab As Telerik.Web.UI.RadTab = __BuildControl__control95()
            __ctrl.Add(passwordsTab)
            Dim hostsTab As Telerik.Web.UI.RadTab = __BuildControl__control96()
            __ctrl.Add(hostsTab)
            Dim miscellaneousTab As Telerik.Web.UI.RadTab = __BuildControl__control97()
            __ctrl.Add(miscellaneousTab)
            Dim colorThemeTab As Telerik.Web.UI.RadTab = __BuildControl__control98()
            __ctrl.Add(colorThemeTab)
            Dim authenticationTab As Telerik.Web.UI.RadTab = __BuildControl__control99()
            __ctrl.Add(authenticationTab)
            Dim mobileAccessTab As Telerik.Web.UI.RadTab = __BuildControl__control100()
            __ctrl.Add(mobileAccessTab)
            Dim browserExtensionTab As Telerik.Web.UI.RadTab = __BuildControl__control101()
            __ctrl.Add(browserExtensionTab)
        End Sub

        ''' <summary>
        ''' Creates the tab strip at the top of the preferences page. The new instance is stored in
        ''' the RadTabStrip1 field before anything else, so page code that uses that field works on
        ''' this same object. Skinning comes before the explicit property settings, so Orientation,
        ''' Width, Skin and the rest override any theme values. The tabs are added last, through
        ''' __BuildControl__control94.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlRadTabStrip1() As Telerik.Web.UI.RadTabStrip
            Dim tabStrip As Telerik.Web.UI.RadTabStrip = New Telerik.Web.UI.RadTabStrip()
            RadTabStrip1 = tabStrip
            tabStrip.ApplyStyleSheetSkin(Me)
            tabStrip.ID = "RadTabStrip1"
            ' Tabs sit in a horizontal row above the content, and the strip is a fixed 1097 pixels
            ' wide.
            tabStrip.Orientation = Telerik.Web.UI.TabStripOrientation.HorizontalTop
            tabStrip.Width = New Unit(1097.0, UnitType.Pixel)
            ' Index 0 is the Passwords tab, because that is the first tab added by
            ' __BuildControl__control94 at the end of this method.
            tabStrip.SelectedIndex = 0
            ' Links the strip, by ID, to the control named RadMultiPage1, so that choosing a tab
            ' switches which view of that control is shown. Renaming either ID breaks the link
            ' without any compile error.
            tabStrip.MultiPageID = "RadMultiPage1"
            tabStrip.Skin = "Metro"
            ' With CausesValidation off, clicking a tab does not run the page's validators.
            ' Switching tabs therefore still works while another tab holds invalid input.
            tabStrip.CausesValidation = False
            __BuildControl__control94(tabStrip.Tabs)
            Me.__PageInspector_SetTraceData(New Object() {tabStrip, Nothing, 13454, 963, False})
            Return tabStrip
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control102() As LiteralControl
            ' A literal control writes its text out verbatim. The browser receives this line
            ' break, indentation and HTML comment between the tab strip and the next content.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                        <!-- no spaces between the tabstrip and multipage, in order to remove unnecessary whitespace -->" & vbCrLf & "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14417, 148, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control103() As LiteralControl
            ' Emits an HTML comment marking where the Passwords tab content starts in the rendered
            ' page; it has no effect on layout.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & vbCrLf & "                        <!-- Beginning of Passwords Tab -->" & vbCrLf & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14687, 95, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control104() As LiteralControl
            ' Opens a padded div that stays open across all the controls that follow. The matching
            ' closing tag comes only from __BuildControl__control127, so these two literals must
            ' be kept or removed together, or the rendered HTML is left unbalanced.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                <div style=""padding: 15px;"">" & vbCrLf & "                                   Please select which Password List or Folder options you would like to return when you navigate to the Passwords Tab." & vbCrLf & "                                   <br /><br />" & vbCrLf & "                                   <strong>Passwords Navigation Tree Defaults</strong> ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 14832, 353, True})
            Return literal
        End Function

        ''' <summary>
        ''' Warning icon placed next to the Navigation Tree defaults heading. It starts with Visible
        ''' = False, and a control that is not visible is not rendered at all, so the icon and its
        ''' tooltip appear only if page code makes it visible. The ~/ path is resolved against the
        ''' application root.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlNavTreeDefaultsAlert() As Image
            Dim alertImage As Image = New Image()
            NavTreeDefaultsAlert = alertImage
            alertImage.ApplyStyleSheetSkin(Me)
            alertImage.ID = "NavTreeDefaultsAlert"
            alertImage.ImageUrl = "~/images/red-info-16.png"
            alertImage.ImageAlign = ImageAlign.AbsBottom
            alertImage.Visible = False
            alertImage.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Me.__PageInspector_SetTraceData(New Object() {alertImage, Nothing, 15185, 205, False})
            Return alertImage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control105() As LiteralControl
            ' Line break that puts the CollapseTree radio list below its heading.
            Dim literal As LiteralControl = New LiteralControl("<br />" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 15390, 44, True})
            Return literal
        End Function

        ''' <summary>
        ''' The list values are the strings "True" and "False", not Booleans. This first option,
        ''' Collapse, carries "True" and is preselected, so the list reads "True" until a user or
        ''' page code changes it.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control107() As ListItem
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Selected = True
            item.Text = "Collapse all nodes in the Navigation Tree"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control108() As ListItem
            ' "Remember expand status" carries "False". The list's value therefore answers
            ' "collapse?" rather than naming the chosen option.
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Text = "Remember expand status of all nodes in Navigation Tree"
            Return item
        End Function

        ''' <summary>
        ''' Adds the Collapse option at index 0 and the Remember option at index 1.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control106(ByVal __ctrl As ListItemCollection)
            Dim collapseItem As ListItem = __BuildControl__control107()
            __ctrl.Add(collapseItem)
            Dim rememberItem As ListItem = __BuildControl__control108()
            __ctrl.Add(rememberItem)
        End Sub

        ''' <summary>
        ''' Radio list for the Navigation Tree expand behaviour. Because AutoPostBack is True,
        ''' picking an option submits the page straight away instead of waiting for a save button.
        ''' Its items are added only after the list is configured, and the initial selection comes
        ''' from the Selected flag on the Collapse item.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlCollapseTree() As RadioButtonList
            Dim radioList As RadioButtonList = New RadioButtonList()
            CollapseTree = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "CollapseTree"
            radioList.RepeatDirection = RepeatDirection.Horizontal
            radioList.AutoPostBack = True
            __BuildControl__control106(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 15434, 443, False})
            Return radioList
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control109() As LiteralControl
            ' Whitespace only; it separates the two radio lists in the markup and carries no
            ' content.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                        " & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 15877, 112, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control111() As ListItem
            ' The meaning is inverted compared with the option text. "Show all" carries the value
            ' "False" and is preselected, because the list's value answers "hide?". For example,
            ' picking "Hide all Password List/Folders" makes the list's SelectedValue "True".
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Selected = True
            item.Text = "Show all Password List/Folders in the Navigation Tree"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control112() As ListItem
            ' "Hide all" carries "True" and is not preselected.
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Text = "Hide all Password List/Folders in the Navigation Tree"
            Return item
        End Function

        ''' <summary>
        ''' Adds Show at index 0 and Hide at index 1, so the default selection is also the first
        ''' item.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control110(ByVal __ctrl As ListItemCollection)
            Dim showItem As ListItem = __BuildControl__control111()
            __ctrl.Add(showItem)
            Dim hideItem As ListItem = __BuildControl__control112()
            __ctrl.Add(hideItem)
        End Sub

        ''' <summary>
        ''' Radio list that chooses whether Password Lists and Folders are shown or hidden in the
        ''' Navigation Tree. It posts back as soon as the choice changes, just like CollapseTree.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlHideNodes() As RadioButtonList
            Dim radioList As RadioButtonList = New RadioButtonList()
            HideNodes = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "HideNodes"
            radioList.RepeatDirection = RepeatDirection.Horizontal
            radioList.AutoPostBack = True
            __BuildControl__control110(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 15989, 451, False})
            Return radioList
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control113() As LiteralControl
            ' Closes the previous option block with a break and writes the bold heading for the
            ' node limit. The alert icon and text box that follow sit inline after it.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                                                        " & vbCrLf & "                                 <br />" & vbCrLf & "                                <strong>Limit the number of displayed Nodes (Password Lists and Folders) in the Navigation Tree to:</strong> ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 16440, 258, True})
            Return literal
        End Function

        ''' <summary>
        ''' Warning icon for the node limit setting. It is hidden and not rendered by default, and
        ''' has the same tooltip and image as the other alert icons.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlNavTreeNodeLimitAlert() As Image
            Dim alertImage As Image = New Image()
            NavTreeNodeLimitAlert = alertImage
            alertImage.ApplyStyleSheetSkin(Me)
            alertImage.ID = "NavTreeNodeLimitAlert"
            alertImage.ImageUrl = "~/images/red-info-16.png"
            alertImage.ImageAlign = ImageAlign.AbsBottom
            alertImage.Visible = False
            alertImage.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Me.__PageInspector_SetTraceData(New Object() {alertImage, Nothing, 16698, 206, False})
            Return alertImage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control114() As LiteralControl
            ' Line break that places the NavTreeNodeLimit text box under its heading.
            Dim literal As LiteralControl = New LiteralControl("<br />" & vbCrLf & "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 16904, 40, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlNavTreeNodeLimit() As TextBox
            ' Free text box for the node limit. MaxLength stops the browser from accepting more
            ' than 100 characters, and the text starts empty. The literal that follows tells users
            ' that 0 shows all Nodes; nothing built here restricts the entry to digits.
            Dim limitBox As TextBox = New TextBox()
            NavTreeNodeLimit = limitBox
            limitBox.ApplyStyleSheetSkin(Me)
            limitBox.ID = "NavTreeNodeLimit"
            limitBox.MaxLength = 100
            limitBox.Width = New Unit(151.0, UnitType.Pixel)
            limitBox.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {limitBox, Nothing, 16944, 102, False})
            Return limitBox
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control115() As LiteralControl
            ' Finishes the hint after the node limit box, adds three line breaks, and writes the
            ' heading for the remote session launcher choice.
            Dim literal As LiteralControl = New LiteralControl(" (setting to 0 will show all Nodes, and if limiting the number of displayed Nodes, use the 'Search Password Lists' feature.)" & vbCrLf & vbCrLf & "                                 <br /><br /><br />" & vbCrLf & "                                 <strong>If launching a Remote Session to a Host from within the Passwords tab, and you have access to both the Browser and Client Based versions of the Remote Session Launcher, which launcher would you like to use:</strong><br />" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 17046, 481, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control117() As ListItem
            ' Client Based Launcher maps to "False" and Browser Based Launcher to "True", so the
            ' list's value answers "use the browser launcher?".
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Text = "Client Based Launcher"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control118() As ListItem
            ' Neither launcher item is marked Selected. The DefaultRSL list therefore starts with
            ' no option checked (SelectedIndex -1) unless page code or posted state sets one.
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Text = "Browser Based Launcher"
            Return item
        End Function

        ''' <summary>
        ''' Adds Client at index 0 and Browser at index 1.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control116(ByVal __ctrl As ListItemCollection)
            Dim clientItem As ListItem = __BuildControl__control117()
            __ctrl.Add(clientItem)
            Dim browserItem As ListItem = __BuildControl__control118()
            __ctrl.Add(browserItem)
        End Sub

        ''' <summary>
        ''' Radio list for the preferred remote session launcher. Like the other lists here, it
        ''' posts back as soon as the choice changes.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlDefaultRSL() As RadioButtonList
            Dim radioList As RadioButtonList = New RadioButtonList()
            DefaultRSL = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "DefaultRSL"
            radioList.RepeatDirection = RepeatDirection.Horizontal
            radioList.AutoPostBack = True
            __BuildControl__control116(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 17527, 373, False})
            Return radioList
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control119() As LiteralControl
            ' Leading spaces, a break and the bold heading for the Load On Demand setting.
            Dim literal As LiteralControl = New LiteralControl("                                    " & vbCrLf & "                                 <br />" & vbCrLf & vbCrLf & "                                 <strong>Use Load On Demand Feature for faster loading and expanding of Nodes in the Passwords Navigation Tree:</strong> ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 17900, 234, True})
            Return literal
        End Function

        ''' <summary>
        ''' Warning icon for the Load On Demand setting. It is hidden by default and has the same
        ''' image and tooltip as the other alerts on this tab.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPasswordsLoadOnDemandAlert() As Image
            Dim alertImage As Image = New Image()
            PasswordsLoadOnDemandAlert = alertImage
            alertImage.ApplyStyleSheetSkin(Me)
            alertImage.ID = "PasswordsLoadOnDemandAlert"
            alertImage.ImageUrl = "~/images/red-info-16.png"
            alertImage.ImageAlign = ImageAlign.AbsBottom
            alertImage.Visible = False
            alertImage.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Me.__PageInspector_SetTraceData(New Object() {alertImage, Nothing, 18134, 211, False})
            Return alertImage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control120() As LiteralControl
            ' Line break placing the PasswordsLoadOnDemand list under its heading.
            Dim literal As LiteralControl = New LiteralControl("<br />" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 18345, 44, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control122() As ListItem
            ' Yes maps to "True" and is listed first but is not preselected.
            Dim item As ListItem = New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control123() As ListItem
            ' No maps to "False" and is preselected, so Load On Demand starts switched off.
            Dim item As ListItem = New ListItem()
            item.Value = "False"
            item.Selected = True
            item.Text = "No"
            Return item
        End Function

        ''' <summary>
        ''' Adds Yes at index 0 and No at index 1, so the default selection is the second item.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control121(ByVal __ctrl As ListItemCollection)
            Dim yesItem As ListItem = __BuildControl__control122()
            __ctrl.Add(yesItem)
            Dim noItem As ListItem = __BuildControl__control123()
            __ctrl.Add(noItem)
        End Sub

        ''' <summary>
        ''' Radio list that turns Load On Demand on or off for the Passwords Navigation Tree. It
        ''' posts back as soon as the choice changes.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlPasswordsLoadOnDemand() As RadioButtonList
            Dim radioList As RadioButtonList = New RadioButtonList()
            PasswordsLoadOnDemand = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "PasswordsLoadOnDemand"
            radioList.RepeatDirection = RepeatDirection.Horizontal
            radioList.AutoPostBack = True
            __BuildControl__control121(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 18389, 362, False})
            Return radioList
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control124() As LiteralControl
            ' Static explanation of what Load On Demand changes. The numbered points are plain
            ' HTML text separated by <br /> tags, not list markup.
            Dim literal As LiteralControl = New LiteralControl("                                    " & vbCrLf & "                                    <br />" & vbCrLf & "                                    Load On Demand is used for performance reasons when you have thousands of nodes in the Navigation Tree. When enabled, the following will occur:<br />" & vbCrLf & "                                    1. Some options above will be disabled<br />" & vbCrLf & "                                    2. If limiting the number of nodes, this will be a limit on nodes in the root of Passwords Home only<br />" & vbCrLf & "                                    3. Only the root nodes will be visible, and collapsed, when first navigating to the tree<br />" & vbCrLf & "                                    4. Expanding the nodes will retrieve the nested nodes live from the database<br />" & vbCrLf & "                                    5. Searching for Password Lists/Folders will behave as per normal." & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 18751, 887, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control125() As LiteralControl
            ' First child of NestedPasswordListsDiv: a break before the info icon.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                        <br />" & vbCrLf & "                                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 19702, 90, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlImage6() As Image
            ' Info icon for the nesting notice. Unlike the alert icons, it is visible and has no
            ' tooltip. It shows only when its parent NestedPasswordListsDiv is visible, because a
            ' hidden parent renders none of its children.
            Dim infoImage As Image = New Image()
            Image6 = infoImage
            infoImage.ApplyStyleSheetSkin(Me)
            infoImage.ID = "Image6"
            infoImage.ImageUrl = "~/images/red-info-16.png"
            infoImage.ImageAlign = ImageAlign.AbsBottom
            Me.__PageInspector_SetTraceData(New Object() {infoImage, Nothing, 19792, 99, False})
            Return infoImage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control126() As LiteralControl
            ' Text shown beside the icon. The leading &nbsp; keeps a space between the icon and
            ' the first word.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                        &nbsp;Please note a System Setting which allows nesting Password Lists and Folders beneath other Password Lists, is preventing you from using this feature." & vbCrLf & "                                        <br /><br />" & vbCrLf & "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 19891, 289, True})
            Return literal
        End Function

        ''' <summary>
        ''' Server-side div holding the notice that a System Setting blocks Load On Demand. Visible
        ''' = False means neither the div nor its three children are rendered until page code sets
        ''' it True. The children are attached in order (break literal, icon, note text), and that
        ''' order is the order in which they render.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlNestedPasswordListsDiv() As HtmlGenericControl
            Dim div As HtmlGenericControl = New HtmlGenericControl("div")
            NestedPasswordListsDiv = div
            div.ID = "NestedPasswordListsDiv"
            div.Visible = False
            Dim openingLiteral As LiteralControl = __BuildControl__control125()
            Dim infoImage As Image
            Dim noteLiteral As LiteralControl
            ' AddParsedSubObject on the IParserAccessor interface is how parsed child controls
            ' join the div's Controls collection. Each child is built just before it is added.
            Dim parser As IParserAccessor = div
            parser.AddParsedSubObject(openingLiteral)
            infoImage = __BuildControlImage6()
            parser.AddParsedSubObject(infoImage)
            noteLiteral = __BuildControl__control126()
            parser.AddParsedSubObject(noteLiteral)
            Me.__PageInspector_SetTraceData(New Object() {div, Nothing, 19638, 548, False})
            Return div
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control127() As LiteralControl
            ' Closes the padded div opened by __BuildControl__control104, which ends the Passwords
            ' tab content block.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "                                </div>" & vbCrLf & "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 20186, 70, True})
            Return literal
        End Function

    End Class
End Namespace
