' Builds the page's control tree in code. Each private builder creates one control, stores it in
' the matching page field when it has one, sets its properties and returns it. A parent then
' attaches its builders' results in markup order. FrameworkInitialize starts the chain: the page
' root holds the head, form1 and closing literals, form1 holds the script and Ajax managers,
' MainPanel and a hidden text box, and MainPanel holds the tab strip, multipage, buttons and
' validators. Call order in each builder is render order, so moving a call moves that element in
' the output.
#Region "Imports"

Imports Telerik.Web.UI
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Web.UI.HtmlControls

#End Region

Namespace ASP
    Partial Public Class preferences_default_aspx
        Inherits Global.preferences_default

        ''' <summary>
        ''' Builds the main RadAjaxPanel that fills its container. It holds the tab strip, the
        ''' multipage, two save buttons, twelve regular-expression validators, eight required-field
        ''' validators and a validation summary, with literal markup between them.
        ''' </summary>
        <DebuggerNonUserCode()>
        Private Function __BuildControlMainPanel() As RadAjaxPanel
            Dim panel As RadAjaxPanel = New RadAjaxPanel()
            ' The page field is assigned as soon as the panel exists, so code that reaches
            ' MainPanel during the rest of the build sees this instance.
            MainPanel = panel
            ' The stylesheet skin is applied before the explicit properties below, so ID, size and
            ' CssClass set here override any values from the skin.
            panel.ApplyStyleSheetSkin(Me)
            panel.ID = "MainPanel"
            ' A Unit of 100.0 with UnitType.Percentage renders as 100%, so the panel takes the
            ' full width and height of its container.
            panel.Width = New Unit(100.0R, UnitType.Percentage)
            panel.Height = New Unit(100.0R, UnitType.Percentage)
            panel.CssClass = "mainPanel"
            ' Children go in through IParserAccessor, as parsed markup would. Each builder call
            ' runs first and yields a finished child, and the order of the calls fixes the order
            ' of Controls and of rendering.
            Dim parser As IParserAccessor = CType(panel, IParserAccessor)
            parser.AddParsedSubObject(Me.__BuildControl__control89())
            parser.AddParsedSubObject(Me.__BuildControlImage1())
            parser.AddParsedSubObject(Me.__BuildControl__control90())
            parser.AddParsedSubObject(Me.__BuildControlUserAccountPolicyLabel())
            parser.AddParsedSubObject(Me.__BuildControl__control93())
            parser.AddParsedSubObject(Me.__BuildControlRadTabStrip1())
            parser.AddParsedSubObject(Me.__BuildControl__control102())
            parser.AddParsedSubObject(Me.__BuildControlRadMultiPage1())
            parser.AddParsedSubObject(Me.__BuildControl__control658())
            parser.AddParsedSubObject(Me.__BuildControlSaveButton())
            parser.AddParsedSubObject(Me.__BuildControl__control660())
            parser.AddParsedSubObject(Me.__BuildControlSaveCloseButton())
            parser.AddParsedSubObject(Me.__BuildControl__control662())
            parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator1())
            parser.AddParsedSubObject(Me.__BuildControl__control663())
            parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator2())
            parser.AddParsedSubObject(Me.__BuildControl__control664())
            parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator3())
            parser.AddParsedSubObject(Me.__BuildControl__control665())
            parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator4())
            parser.AddParsedSubObject(Me.__BuildControl__control666())
            parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator5())
            parser.AddParsedSubObject(Me.__BuildControl__control667())
            parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator6())
            parser.AddParsedSubObject(Me.__BuildControl__control668())
            parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator7())
            parser.AddParsedSubObject(Me.__BuildControl__control669())
            parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator8())
            parser.AddParsedSubObject(Me.__BuildControl__control670())
            parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator1())
            parser.AddParsedSubObject(Me.__BuildControl__control671())
            parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator2())
            parser.AddParsedSubObject(Me.__BuildControl__control672())
            parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator3())
            parser.AddParsedSubObject(Me.__BuildControl__control673())
            parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator4())
            parser.AddParsedSubObject(Me.__BuildControl__control674())
            parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator9())
            parser.AddParsedSubObject(Me.__BuildControl__control675())
            parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator10())
            parser.AddParsedSubObject(Me.__BuildControl__control676())
            parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator11())
            parser.AddParsedSubObject(Me.__BuildControl__control677())
            parser.AddParsedSubObject(Me.__BuildControlRegularExpressionValidator12())
            parser.AddParsedSubObject(Me.__BuildControl__control678())
            parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator5())
            parser.AddParsedSubObject(Me.__BuildControl__control679())
            parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator6())
            parser.AddParsedSubObject(Me.__BuildControl__control680())
            parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator7())
            parser.AddParsedSubObject(Me.__BuildControl__control681())
            parser.AddParsedSubObject(Me.__BuildControlRequiredFieldValidator8())
            parser.AddParsedSubObject(Me.__BuildControl__control682())
            ' The summary comes after every validator it reports on, so it renders below the
            ' buttons and validators in the panel.
            parser.AddParsedSubObject(Me.__BuildControlValidationSummary1())
            parser.AddParsedSubObject(Me.__BuildControl__control683())
            Me.__PageInspector_SetTraceData(New Object() {panel, Nothing, 12186, 112185, False})
            Return panel
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control684() As LiteralControl
            ' Literal markup that closes a div after MainPanel. It must stay in this place in
            ' form1's sequence for the HTML to nest correctly.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "    </div>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 124371, 18, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHiddenGoogleSecretKey() As TextBox
            ' A plain server TextBox kept in the HiddenGoogleSecretKey field. Being a server
            ' control inside form1, its value takes part in postbacks even though it is not shown.
            Dim secretBox As TextBox = New TextBox()
            HiddenGoogleSecretKey = secretBox
            secretBox.ApplyStyleSheetSkin(Me)
            secretBox.ID = "HiddenGoogleSecretKey"
            ' The inline style display: none is set through IAttributeAccessor. That only hides
            ' the box when rendered: it still renders as an input and posts its value.
            CType(secretBox, IAttributeAccessor).SetAttribute("style", "display: none;")
            Me.__PageInspector_SetTraceData(New Object() {secretBox, Nothing, 124389, 92, False})
            Return secretBox
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control685() As LiteralControl
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "    " & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 124481, 12, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlform1() As HtmlForm
            ' The server form: every postback control, including the script manager, must sit
            ' inside it.
            Dim form As HtmlForm = New HtmlForm()
            form1 = form
            form.ID = "form1"
            Dim parser As IParserAccessor = CType(form, IParserAccessor)
            parser.AddParsedSubObject(Me.__BuildControl__control8())
            ' RadScriptManager is added before RadAjaxManager and MainPanel, since the Ajax
            ' controls that follow depend on a script manager already present on the page.
            parser.AddParsedSubObject(Me.__BuildControlRadScriptManager1())
            parser.AddParsedSubObject(Me.__BuildControl__control9())
            parser.AddParsedSubObject(Me.__BuildControlRadAjaxManager1())
            parser.AddParsedSubObject(Me.__BuildControl__control88())
            parser.AddParsedSubObject(Me.__BuildControlMainPanel())
            parser.AddParsedSubObject(Me.__BuildControl__control684())
            parser.AddParsedSubObject(Me.__BuildControlHiddenGoogleSecretKey())
            parser.AddParsedSubObject(Me.__BuildControl__control685())
            Me.__PageInspector_SetTraceData(New Object() {form, Nothing, 4119, 120381, False})
            Return form
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control686() As LiteralControl
            ' The final literal that closes body and html. It is the last child added to the page
            ' root, so nothing may be added after it.
            Dim literal As LiteralControl = New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>")
            Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 124500, 18, True})
            Return literal
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControlTree(ByVal __ctrl As preferences_default_aspx)
            ' Set before any child is built, so view state is always encrypted for this page
            ' regardless of whether any control asks for it.
            __ctrl.ViewStateEncryptionMode = Global.System.Web.UI.ViewStateEncryptionMode.Always
            ' InitializeCulture runs before any child control is created, so whatever culture it
            ' sets is in place while the builders below run.
            Me.InitializeCulture()
            ' Root-level order is the preamble literal, Head1, a literal, form1, then the closing
            ' literal, which together produce the whole document.
            Dim parser As IParserAccessor = CType(__ctrl, IParserAccessor)
            parser.AddParsedSubObject(Me.__BuildControl__control2())
            parser.AddParsedSubObject(Me.__BuildControlHead1())
            parser.AddParsedSubObject(Me.__BuildControl__control7())
            parser.AddParsedSubObject(Me.__BuildControlform1())
            parser.AddParsedSubObject(Me.__BuildControl__control686())
        End Sub

        <DebuggerNonUserCode()>
        Protected Overrides Sub FrameworkInitialize()
            ' The base setup runs first; the string resource pointer must then be set before the
            ' tree is built, because the builders are invoked right after.
            MyBase.FrameworkInitialize()
            Me.SetStringResourcePointer(__stringResource, 0)
            Me.__BuildControlTree(Me)
            ' Registers the page's file dependencies after the tree exists, so changes to those
            ' files are detected for this page.
            Me.AddWrappedFileDependencies(__fileDependencies)
            ' Request validation is switched off for this page and its controls, so posted text
            ' reaches the handlers without the built-in markup check: Web.config does it (pages
            ' validateRequest="false"), as Mono's System.Web has no ValidateRequestMode.
        End Sub

        <DebuggerNonUserCode()>
        Public Overrides Function GetTypeHashCode() As Integer
            ' A fixed value identifying this page type. It must stay constant between requests
            ' because view state checking relies on the page type's hash.
            Return 1969773126
        End Function

        <DebuggerNonUserCode()>
        Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
            ' Forwards the request unchanged to the base page processing, which runs the lifecycle
            ' over the tree built above.
            MyBase.ProcessRequest(context)
        End Sub
    End Class
End Namespace
