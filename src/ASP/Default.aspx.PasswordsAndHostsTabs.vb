Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
    Partial Public Class preferences_default_aspx
        Inherits Global.preferences_default

        ''' <summary>
        ''' Builds server controls for tabbed settings pages: two Telerik RadPageView containers,
        ''' HomePage and RemoteSessionLauncherPage, whose literal text describes hosts options, plus
        ''' labels, alert images and yes/no radio lists for a miscellaneous options section. Named
        ''' controls are created, stored in the page field of the same name, skinned, configured and
        ''' returned, while HTML literals and list items come from small helpers. Each page-view
        ''' builder calls other builders and adds their results through
        ''' IParserAccessor.AddParsedSubObject in a fixed sequence, which is the render order.
        ''' Several HTML elements open in one literal and close in a later one, so changing that
        ''' sequence can break the markup.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControlHomePage() As RadPageView
            Dim pageView As New RadPageView()
            ' The field is set before any child is added, so it already refers to this container
            ' while its children are being built and stays the page's handle to it afterwards.
            HomePage = pageView
            ' The skin is applied before the ID and other settings, so any property assigned
            ' explicitly afterwards overrides the value the skin supplied. The other named
            ' controls here follow the same order.
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "HomePage"
            Dim firstLiteral As LiteralControl = __BuildControl__control104()
            ' Children go in through the IParserAccessor interface, the same route the page parser
            ' uses for markup, and the container receives them in call order.
            Dim parser As IParserAccessor = pageView
            ' Literal fragments alternate with named controls, and each alert image is added just
            ' before the input it belongs to with a literal between them. The order of these calls
            ' is therefore the order of the content on the page.
            parser.AddParsedSubObject(firstLiteral)
            parser.AddParsedSubObject(__BuildControlNavTreeDefaultsAlert())
            parser.AddParsedSubObject(__BuildControl__control105())
            parser.AddParsedSubObject(__BuildControlCollapseTree())
            parser.AddParsedSubObject(__BuildControl__control109())
            parser.AddParsedSubObject(__BuildControlHideNodes())
            parser.AddParsedSubObject(__BuildControl__control113())
            parser.AddParsedSubObject(__BuildControlNavTreeNodeLimitAlert())
            parser.AddParsedSubObject(__BuildControl__control114())
            parser.AddParsedSubObject(__BuildControlNavTreeNodeLimit())
            parser.AddParsedSubObject(__BuildControl__control115())
            parser.AddParsedSubObject(__BuildControlDefaultRSL())
            parser.AddParsedSubObject(__BuildControl__control119())
            parser.AddParsedSubObject(__BuildControlPasswordsLoadOnDemandAlert())
            parser.AddParsedSubObject(__BuildControl__control120())
            parser.AddParsedSubObject(__BuildControlPasswordsLoadOnDemand())
            parser.AddParsedSubObject(__BuildControl__control124())
            parser.AddParsedSubObject(__BuildControlNestedPasswordListsDiv())
            parser.AddParsedSubObject(__BuildControl__control127())
            ' Called only after every child has been added, so the container passed along is
            ' already complete.
            Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 14782, 5496, False})
            Return pageView
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control128() As LiteralControl
            ' Holds only line breaks and HTML comments, so the browser displays nothing. The
            ' comments mark in the page source where the passwords tab content ends and the hosts
            ' tab content begins.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf &
                "                        <!-- End of Passwords Tab -->" & vbCrLf & vbCrLf &
                "                            <!-- Beginning of Hosts Tab -->" & vbCrLf &
                "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 20278, 146, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control129() As LiteralControl
            ' Opens a padded div and a fieldset for the hosts options and leaves both open. They
            ' are closed by the literal from __BuildControl__control136, which
            ' RemoteSessionLauncherPage adds last. The text ends inside the bold prompt, so the
            ' alert image that follows sits on the same line.
            Dim literal As New LiteralControl(vbCrLf &
                "                            <div style=""padding: 10px;"">   " & vbCrLf & vbCrLf &
                "                                Please specify settings for features under the Hosts tab as appropriate.<br /><br />" & vbCrLf &
                "                                " & vbCrLf &
                "                                <fieldset style=""padding-left: 7px; padding-bottom: 10px;"">" & vbCrLf &
                "                                <legend>Hosts Options</legend>" & vbCrLf &
                "                                    <br />" & vbCrLf &
                "                                    <strong>Limit the number of displayed Nodes (Folders and Host records) in the Navigation Tree to:</strong> ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 20491, 561, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlHostsNavTreeNodeLimitAlert() As Image
            Dim alertImage As New Image()
            ' Storing the image in HostsNavTreeNodeLimitAlert lets page code switch its visibility
            ' later.
            HostsNavTreeNodeLimitAlert = alertImage
            alertImage.ApplyStyleSheetSkin(Me)
            alertImage.ID = "HostsNavTreeNodeLimitAlert"
            ' The tilde path is resolved against the application root when the image renders, so
            ' it works from pages at any folder depth.
            alertImage.ImageUrl = "~/images/red-info-16.png"
            alertImage.ImageAlign = ImageAlign.AbsBottom
            ' With Visible set to False the image renders no HTML at all. The lock tooltip can
            ' only appear if Visible is later set to True.
            alertImage.Visible = False
            alertImage.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Me.__PageInspector_SetTraceData(New Object() {alertImage, Nothing, 21052, 211, False})
            Return alertImage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control130() As LiteralControl
            ' A line break that puts the limit box on its own line below the bold prompt and its
            ' alert image.
            Dim literal As New LiteralControl("<br />" & vbCrLf &
                "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 21263, 44, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlHostsNavTreeNodeLimit() As TextBox
            Dim limitBox As New TextBox()
            HostsNavTreeNodeLimit = limitBox
            limitBox.ApplyStyleSheetSkin(Me)
            limitBox.ID = "HostsNavTreeNodeLimit"
            ' Text is a plain string. MaxLength of 100 only caps how many characters the browser
            ' accepts and does not require digits.
            limitBox.MaxLength = 100
            ' A 151 pixel width built as a Double with UnitType.Pixel, rendered as a CSS width on
            ' the input.
            Dim limitBoxWidth As New Unit(151.0R, UnitType.Pixel)
            limitBox.Width = limitBoxWidth
            ' Starts empty, so unless page code fills it in before render, the box shows blank and
            ' posts back an empty string.
            limitBox.Text = ""
            Me.__PageInspector_SetTraceData(New Object() {limitBox, Nothing, 21307, 107, False})
            Return limitBox
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control131() As LiteralControl
            ' Per this hint, a limit of 0 means every node is shown rather than none. The string
            ' then adds spacing and opens the bold prompt for the load-on-demand choice.
            Dim literal As New LiteralControl(" (setting to 0 will show all Nodes, and if limiting the number of displayed Nodes, use the 'Search Hosts' feature.)" & vbCrLf & vbCrLf &
                "                                     <br /><br /><br />" & vbCrLf &
                "                                    <strong>Use Load On Demand Feature for faster loading and expanding of Nodes in the Hosts Navigation Tree:</strong> ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 21414, 328, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlHostsLoadOnDemandAlert() As Image
            Dim alertImage As New Image()
            ' This image uses the same ImageUrl, alignment and tooltip as the other four alert
            ' builders here. Changing that wording means editing all five.
            HostsLoadOnDemandAlert = alertImage
            alertImage.ApplyStyleSheetSkin(Me)
            alertImage.ID = "HostsLoadOnDemandAlert"
            alertImage.ImageUrl = "~/images/red-info-16.png"
            alertImage.ImageAlign = ImageAlign.AbsBottom
            alertImage.Visible = False
            alertImage.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Me.__PageInspector_SetTraceData(New Object() {alertImage, Nothing, 21742, 207, False})
            Return alertImage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control132() As LiteralControl
            Dim literal As New LiteralControl("<br />" & vbCrLf &
                "                                    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 21949, 44, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control134() As ListItem
            ' The values are the text forms of Boolean, so Boolean.Parse on the list's
            ' SelectedValue gives True for Yes and False for No. List items are not controls and
            ' are not passed to __PageInspector_SetTraceData.
            Dim item As New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control135() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            ' No is preselected, so a fresh render shows load on demand switched off.
            item.Selected = True
            item.Text = "No"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control133(items As ListItemCollection)
            ' Yes is added first and No second, so SelectedIndex 0 means Yes and 1 means No.
            Dim yesItem As ListItem = __BuildControl__control134()
            items.Add(yesItem)
            Dim noItem As ListItem = __BuildControl__control135()
            items.Add(noItem)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlHostsLoadOnDemand() As RadioButtonList
            Dim radioList As New RadioButtonList()
            HostsLoadOnDemand = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "HostsLoadOnDemand"
            radioList.RepeatDirection = RepeatDirection.Horizontal
            ' AutoPostBack makes a click submit the form at once and raise SelectedIndexChanged on
            ' the server. The other radio lists built here lack this setting and wait for a normal
            ' submit.
            radioList.AutoPostBack = True
            ' Items are added after skinning and the ID. The preselected No stays selected unless
            ' posted data or page code changes it.
            __BuildControl__control133(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 21993, 358, False})
            Return radioList
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control136() As LiteralControl
            ' Closes the fieldset and the div opened by __BuildControl__control129. The numbered
            ' notes state that with load on demand the node limit counts only root nodes of Hosts
            ' Home, and nested nodes are fetched from the database when expanded.
            Dim literal As New LiteralControl("                                    " & vbCrLf &
                "                                    <br />" & vbCrLf &
                "                                    Load On Demand is used for performance reasons when you have thousands of nodes in the Navigation Tree. When enabled, the following will occur:<br />" & vbCrLf &
                "                                    1. If limiting the number of nodes, this will be a limit on nodes in the root of Hosts Home only<br />" & vbCrLf &
                "                                    2. Only the root nodes will be visible, and collapsed, when first navigating to the tree<br />" & vbCrLf &
                "                                    3. Expanding the nodes will retrieve the nested nodes live from the database<br />" & vbCrLf &
                "                                    4. Searching for Folders/Hosts will behave as per normal." & vbCrLf &
                "                                </fieldset>" & vbCrLf & vbCrLf &
                "                                <br /><br />                                " & vbCrLf &
                "                                                           " & vbCrLf &
                "                            </div>" & vbCrLf &
                "                        ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 22351, 1002, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlRemoteSessionLauncherPage() As RadPageView
            ' This container holds the hosts options: the node limit box and the load-on-demand
            ' list, each preceded by its hidden alert image.
            Dim pageView As New RadPageView()
            RemoteSessionLauncherPage = pageView
            pageView.ApplyStyleSheetSkin(Me)
            pageView.ID = "RemoteSessionLauncherPage"
            ' This literal is built before the parser accessor is taken, but it is still the first
            ' child added. That keeps the opening div and fieldset ahead of everything else.
            Dim firstLiteral As LiteralControl = __BuildControl__control129()
            Dim parser As IParserAccessor = pageView
            parser.AddParsedSubObject(firstLiteral)
            parser.AddParsedSubObject(__BuildControlHostsNavTreeNodeLimitAlert())
            parser.AddParsedSubObject(__BuildControl__control130())
            parser.AddParsedSubObject(__BuildControlHostsNavTreeNodeLimit())
            parser.AddParsedSubObject(__BuildControl__control131())
            parser.AddParsedSubObject(__BuildControlHostsLoadOnDemandAlert())
            parser.AddParsedSubObject(__BuildControl__control132())
            parser.AddParsedSubObject(__BuildControlHostsLoadOnDemand())
            ' Must stay the last child, because it closes the fieldset and div that the first
            ' literal opened.
            parser.AddParsedSubObject(__BuildControl__control136())
            Me.__PageInspector_SetTraceData(New Object() {pageView, Nothing, 20424, 2951, False})
            Return pageView
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control137() As LiteralControl
            ' Again invisible in the browser. The HTML comments mark the end of the hosts tab and
            ' the start of the miscellaneous tab section.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf &
                "                        <!-- End of Hosts Tab -->" & vbCrLf & vbCrLf &
                "                        <!-- Beginning of Miscellaneous Tab -->" & vbCrLf &
                "                            ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23375, 150, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control138() As LiteralControl
            ' Opens a div with 15px padding and leaves it open for the options that follow. The
            ' trailing non-breaking space keeps the alert image on the prompt's line.
            Dim literal As New LiteralControl(vbCrLf &
                "                            <div style=""padding: 15px;"">" & vbCrLf &
                "                                Please select which of the following miscellaneous options within Passwordstate you would like to enable." & vbCrLf &
                "                                <br /><br /><br />" & vbCrLf & vbCrLf &
                "                                <strong>Password Visibility on Add/View/Edit Pages:</strong>&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 23584, 351, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlPasswordVisibilityAlert() As Image
            Dim alertImage As New Image()
            PasswordVisibilityAlert = alertImage
            alertImage.ApplyStyleSheetSkin(Me)
            alertImage.ID = "PasswordVisibilityAlert"
            alertImage.ImageUrl = "~/images/red-info-16.png"
            alertImage.ImageAlign = ImageAlign.AbsBottom
            ' Hidden like the other alert images, so nothing renders beside the visibility prompt
            ' unless Visible is set to True.
            alertImage.Visible = False
            alertImage.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Me.__PageInspector_SetTraceData(New Object() {alertImage, Nothing, 23935, 208, False})
            Return alertImage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control139() As LiteralControl
            ' A line break that moves the visibility radio list below its prompt.
            Dim literal As New LiteralControl("<br />" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 24143, 40, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control141() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            ' Visible is the default choice, so a fresh render shows passwords unmasked unless
            ' Mask is chosen or set by page code.
            item.Selected = True
            item.Text = "Visible"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control142() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "Mask"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control140(items As ListItemCollection)
            Dim visibleItem As ListItem = __BuildControl__control141()
            items.Add(visibleItem)
            Dim maskItem As ListItem = __BuildControl__control142()
            items.Add(maskItem)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlRadioButtonList1() As RadioButtonList
            Dim radioList As New RadioButtonList()
            ' Code-behind reaches the visibility choice through the RadioButtonList1 field.
            ' Without AutoPostBack, a change only reaches the server on a normal form submit.
            RadioButtonList1 = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "RadioButtonList1"
            radioList.RepeatDirection = RepeatDirection.Horizontal
            ' Visible is added first and Mask second, so SelectedIndex 0 is Visible and 1 is Mask.
            __BuildControl__control140(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 24183, 331, False})
            Return radioList
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control143() As LiteralControl
            ' Ends with an open strong tag. Label1 renders inside it and
            ' __BuildControl__control144 closes it, so these three calls must stay together and in
            ' this order.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf &
                "                                <br /><br />" & vbCrLf & vbCrLf &
                "                                <strong>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 24514, 92, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlLabel1() As Label
            Dim textLabel As New Label()
            Label1 = textLabel
            textLabel.ApplyStyleSheetSkin(Me)
            textLabel.ID = "Label1"
            ' A Label rather than literal text, so the prompt can be changed from code through the
            ' Label1 field. It renders as a span inside the bold element.
            textLabel.Text = "Auto Generate New Password When Adding a New Record:"
            Me.__PageInspector_SetTraceData(New Object() {textLabel, Nothing, 24606, 110, False})
            Return textLabel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control144() As LiteralControl
            ' Closes the strong tag opened by __BuildControl__control143 and adds a non-breaking
            ' space before the alert image.
            Dim literal As New LiteralControl("</strong>&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 24716, 15, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlAutoGeneratePasswordAlert() As Image
            Dim alertImage As New Image()
            AutoGeneratePasswordAlert = alertImage
            alertImage.ApplyStyleSheetSkin(Me)
            alertImage.ID = "AutoGeneratePasswordAlert"
            alertImage.ImageUrl = "~/images/red-info-16.png"
            alertImage.ImageAlign = ImageAlign.AbsBottom
            ' Hidden until Visible is set to True, so the auto-generate choice normally shows no
            ' lock icon.
            alertImage.Visible = False
            alertImage.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Me.__PageInspector_SetTraceData(New Object() {alertImage, Nothing, 24731, 210, False})
            Return alertImage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control145() As LiteralControl
            Dim literal As New LiteralControl("<br />" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 24941, 40, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control147() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control148() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control146(items As ListItemCollection)
            ' Neither Yes nor No is marked Selected, so the list renders with no button checked
            ' and SelectedIndex -1 until a value is set in code or the user picks one.
            Dim yesItem As ListItem = __BuildControl__control147()
            items.Add(yesItem)
            Dim noItem As ListItem = __BuildControl__control148()
            items.Add(noItem)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlAutoGenerateRadio() As RadioButtonList
            Dim radioList As New RadioButtonList()
            AutoGenerateRadio = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "AutoGenerateRadio"
            radioList.RepeatDirection = RepeatDirection.Horizontal
            ' Unlike HostsLoadOnDemand, this list has no AutoPostBack, so its value arrives only
            ' with a full form submit.
            __BuildControl__control146(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 24981, 310, False})
            Return radioList
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control149() As LiteralControl
            ' Same open strong tag pattern as before: Label5 goes inside it and
            ' __BuildControl__control150 closes it.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf &
                "                                <br /><br />" & vbCrLf & vbCrLf &
                "                                <strong>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25291, 92, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlLabel5() As Label
            Dim textLabel As New Label()
            Label5 = textLabel
            textLabel.ApplyStyleSheetSkin(Me)
            textLabel.ID = "Label5"
            ' Like Label1, this prompt is a Label so code can reach its text through the Label5
            ' field.
            textLabel.Text = "Enable Search Criteria Stickiness Across Password Screens:"
            Me.__PageInspector_SetTraceData(New Object() {textLabel, Nothing, 25383, 116, False})
            Return textLabel
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control150() As LiteralControl
            Dim literal As New LiteralControl("</strong>&nbsp;")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25499, 15, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControlEnableSearchStickinessAlert() As Image
            Dim alertImage As New Image()
            EnableSearchStickinessAlert = alertImage
            alertImage.ApplyStyleSheetSkin(Me)
            alertImage.ID = "EnableSearchStickinessAlert"
            alertImage.ImageUrl = "~/images/red-info-16.png"
            alertImage.ImageAlign = ImageAlign.AbsBottom
            ' Hidden by default like every alert image in this file, so no HTML is emitted for it
            ' until Visible becomes True.
            alertImage.Visible = False
            alertImage.ToolTip = "Setting disabled - set by a Passwordstate Security Administrator."
            Me.__PageInspector_SetTraceData(New Object() {alertImage, Nothing, 25514, 212, False})
            Return alertImage
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control151() As LiteralControl
            Dim literal As New LiteralControl("<br />" & vbCrLf &
                "                                ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 25726, 40, True})
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control153() As ListItem
            Dim item As New ListItem()
            item.Value = "True"
            item.Text = "Yes"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control154() As ListItem
            Dim item As New ListItem()
            item.Value = "False"
            item.Text = "No"
            Return item
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control152(items As ListItemCollection)
            ' Yes is index 0 and No is index 1. Neither is preselected, so SelectedValue is an
            ' empty string until a choice is posted or set.
            Dim yesItem As ListItem = __BuildControl__control153()
            items.Add(yesItem)
            Dim noItem As ListItem = __BuildControl__control154()
            items.Add(noItem)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControlEnableSearchStickiness() As RadioButtonList
            Dim radioList As New RadioButtonList()
            EnableSearchStickiness = radioList
            radioList.ApplyStyleSheetSkin(Me)
            radioList.ID = "EnableSearchStickiness"
            ' Horizontal layout keeps Yes and No side by side on one line under the prompt.
            radioList.RepeatDirection = RepeatDirection.Horizontal
            __BuildControl__control152(radioList.Items)
            Me.__PageInspector_SetTraceData(New Object() {radioList, Nothing, 25766, 315, False})
            Return radioList
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control155() As LiteralControl
            ' Ends with an open strong tag for the next option's prompt. Whatever is added after
            ' this literal must supply that prompt and the closing tag.
            Dim literal As New LiteralControl(vbCrLf & vbCrLf &
                "                                <br /><br />" & vbCrLf & vbCrLf &
                "                                <strong>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 26081, 92, True})
            Return literal
        End Function
    End Class
End Namespace
