' Builds the server control tree and render logic for the page at "~/preferences/Default.aspx", on
' top of the preferences_default code-behind class. The constructor records the page path and,
' once per application domain, loads the shared string resource and the file-dependency list. Each
' builder function creates one control, sets its fixed properties, passes it to an optional
' tracing hook and returns it; __BuildControlHead1 calls six of them and adds the results to the
' head in that order, which is the order they render. The head's code block renders by writing
' slices of the shared string resource between values read from the page and the session. A
' further group of builders assembles Telerik AjaxSetting objects, each naming a triggering
' control and the controls its requests refresh, while all tracing goes through three reflected
' MethodInfo fields that do nothing when the helper type cannot be loaded.
Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class preferences_default_aspx
        Inherits Global.preferences_default

        ''' <summary>
        ''' Set only by the constructor, after the first instance has filled the two Shared fields
        ''' below; later instances skip that work and reuse the Shared values, which live as long as
        ''' the application domain.
        ''' </summary>
        Private Shared __initialized As Boolean

        ''' <summary>
        ''' Holds the page's static markup as returned by ReadStringResource; __RenderRadCodeBlock1
        ''' writes slices of it by offset and length, so those offsets must stay matched to this
        ''' resource.
        ''' </summary>
        Private Shared __stringResource As Object

        ''' <summary>
        ''' Wrapped form of the two-path dependency list built in the constructor; it is set once
        ''' and shared by every instance.
        ''' </summary>
        Private Shared __fileDependencies As Object

        ''' <summary>
        ''' This field and the next two are resolved once, when the class is first used, through
        ''' __PageInspector_LoadHelper; a Nothing value turns the matching wrapper method into a
        ''' no-op.
        ''' </summary>
        Private Shared __PageInspector_SetTraceDataMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("SetTraceData")

        Private Shared __PageInspector_BeginRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("BeginRenderTracing")

        Private Shared __PageInspector_EndRenderTracingMethod As System.Reflection.MethodInfo = __PageInspector_LoadHelper("EndRenderTracing")

        ''' <summary>
        ''' Sets the app-relative path on every instance, then runs the one-time Shared setup
        ''' guarded by __initialized. The script timeout is assigned on every construction, outside
        ''' that guard.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Public Sub New()
            MyBase.New()
            Me.AppRelativeVirtualPath = "~/preferences/Default.aspx"
            If Not __initialized Then
                __stringResource = Me.ReadStringResource()
                ' In VB the array bound is the upper index, so dependencies(1) declares two
                ' elements, index 0 and index 1.
                Dim dependencies(1) As String
                dependencies(0) = "~/preferences/Default.aspx"
                dependencies(1) = "~/preferences/default.aspx.vb"
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                ' The flag is set last, so if either call above throws it stays False and the next
                ' instance retries the whole setup.
                __initialized = True
            End If
            ' ScriptTimeout is measured in seconds; 30000000 seconds divided by 86400 gives about
            ' 347 days.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False means handlers such as Page_Load are not bound by naming convention, so
        ''' page events have to be wired explicitly, for example with Handles clauses.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' The doctype is part of the first literal text so that it comes before any element in
        ''' this literal's output, which is what puts browsers into standards mode.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 325, 68, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Type.GetType is called with throwOnError False, so a missing tracing assembly yields
        ''' Nothing instead of an exception and the page runs without tracing. GetMethod likewise
        ''' returns Nothing when no public method has the given name. The function runs during
        ''' Shared field initialization, once for each of the three names.
        ''' </summary>
        Private Shared Function __PageInspector_LoadHelper(ByVal helperName As String) As System.Reflection.MethodInfo
            Dim helperClass As System.Type = System.Type.GetType("Microsoft.WebTools.BrowserLink.Runtime.WebForms.TraceHelpers, Microsoft.WebTools.BrowserLink.Tracing, Version=16.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", False, False)
            If helperClass IsNot Nothing Then
                Return helperClass.GetMethod(helperName)
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' All three wrappers call the helper as a static method (target Nothing) and only when its
        ''' MethodInfo was found; any exception the helper throws is not caught here. Because of
        ''' ParamArray, callers can pass one array or separate values, and either way the array
        ''' becomes the helper's argument list.
        ''' </summary>
        Private Sub __PageInspector_SetTraceData(ByVal ParamArray parameters As Object())
            If __PageInspector_SetTraceDataMethod IsNot Nothing Then
                __PageInspector_SetTraceDataMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' Called before each chunk of code-block output, and each call is followed by an
        ''' EndRenderTracing call with the same writer, so the helper always sees balanced begin and
        ''' end pairs.
        ''' </summary>
        Private Sub __PageInspector_BeginRenderTracing(ByVal parameters As Object())
            If __PageInspector_BeginRenderTracingMethod IsNot Nothing Then
                __PageInspector_BeginRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        Private Sub __PageInspector_EndRenderTracing(ByVal parameters As Object())
            If __PageInspector_EndRenderTracingMethod IsNot Nothing Then
                __PageInspector_EndRenderTracingMethod.Invoke(Nothing, parameters)
            End If
        End Sub

        ''' <summary>
        ''' The "~/" Href is resolved against the application root when HtmlLink renders, so the
        ''' stylesheet path works from inside the preferences folder. rel and type go through
        ''' IAttributeAccessor, so they are emitted as plain attributes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "~/App_Themes/stylesheet-8000.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 427, 81, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' __BuildControlHead1 adds this link after the main stylesheet, so its rules come later in
        ''' the cascade and win ties of equal specificity.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlLink()
            __ctrl.Href = "~/App_Themes/Menu.Metro.css"
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 510, 76, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As System.Web.UI.LiteralControl
            ' Text in a literal is not rewritten by the server, so the script paths are resolved
            ' here from the application root, as the "~/" hrefs on the HtmlLink controls are.
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "<script type=""text/javascript"" src=""" & Me.ResolveUrl("~/App_JScript/jquery-1.12.4.min.js") & """></script>" & vbCrLf & "<script type=""text/javascript"" src=""" & Me.ResolveUrl("~/App_JScript/cs_library-8692.min.js") & """></script>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 586, 172, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' The title is created with no text, so it renders empty unless its text is set on the
        ''' page before rendering.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlTitle
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlTitle()
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 758, 15, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' The instance is stored in Me.litHead before the ID is set, so the code-behind field
        ''' points at this control. A Literal renders only its Text, so it emits nothing while Text
        ''' is empty.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControllitHead() As System.Web.UI.WebControls.Literal
            Dim __ctrl As New System.Web.UI.WebControls.Literal()
            Me.litHead = __ctrl
            __ctrl.ID = "litHead"
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 775, 43, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' The code block has no child controls; SetRenderMethodDelegate makes
        ''' __RenderRadCodeBlock1 produce all of its output at render time, after page events have
        ''' run, which is when it reads the ClientID and the session value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadCodeBlock1() As Telerik.Web.UI.RadCodeBlock
            Dim __ctrl As New Telerik.Web.UI.RadCodeBlock()
            Me.RadCodeBlock1 = __ctrl
            __ctrl.ID = "RadCodeBlock1"
            __ctrl.SetRenderMethodDelegate(AddressOf Me.__RenderRadCodeBlock1)
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 820, 3276, False})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Writes five segments in a fixed order: resource text, the ClientID, resource text, the
        ''' session value, resource text. The resource slices are contiguous: 0 + 1471 = 1471, 1471
        ''' + 749 = 2220, and 2220 + 903 = 3123, so together they cover offsets 0 up to 3123.
        ''' Editing the static markup means changing these offsets together with the resource. The
        ''' last argument of WriteUTF8ResourceString tells it whether the slice is ASCII only.
        ''' </summary>
        Private Sub __RenderRadCodeBlock1(ByVal __w As System.Web.UI.HtmlTextWriter, ByVal parameterContainer As System.Web.UI.Control)
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/Default.aspx", 876, 1470, True})
            Me.WriteUTF8ResourceString(__w, 0, 1471, False)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/Default.aspx", 2346, 34, False})
            ' ClientID is the id the control actually renders in HTML, which can differ from
            ' "AuthenticationOption" inside a naming container, so the surrounding markup receives
            ' the rendered id rather than the server ID.
            __w.Write(AuthenticationOption.ClientID)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/Default.aspx", 2380, 749, True})
            Me.WriteUTF8ResourceString(__w, 1471, 749, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/Default.aspx", 3129, 41, False})
            ' The value goes through Write(Object), so its string form is written. It is read from
            ' the session at render time, so any change made earlier in the request is reflected.
            __w.Write(Session("MobileAccessPinCodeLength"))
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
            Me.__PageInspector_BeginRenderTracing(New Object() {__w, "/Passwordstate8/preferences/Default.aspx", 3170, 903, True})
            Me.WriteUTF8ResourceString(__w, 2220, 903, True)
            Me.__PageInspector_EndRenderTracing(New Object() {__w})
        End Sub

        ''' <summary>
        ''' The head is created with the tag name "head", and its children are added through
        ''' IParserAccessor.AddParsedSubObject, the same route that parsed markup takes. The order
        ''' is the main stylesheet, the menu stylesheet, the script literal, the title, litHead and
        ''' then the code block. Reordering these add calls reorders the emitted head.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As System.Web.UI.HtmlControls.HtmlHead
            Dim __ctrl As New System.Web.UI.HtmlControls.HtmlHead("head")
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlLink = Me.__BuildControl__control3()
            Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlLink
            Dim __ctrl3 As System.Web.UI.LiteralControl
            Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTitle
            Dim __ctrl5 As System.Web.UI.WebControls.Literal
            Dim __ctrl6 As Telerik.Web.UI.RadCodeBlock
            Dim __parser As System.Web.UI.IParserAccessor = __ctrl
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(__ctrl3)
            __ctrl4 = Me.__BuildControl__control6()
            __parser.AddParsedSubObject(__ctrl4)
            __ctrl5 = Me.__BuildControllitHead()
            __parser.AddParsedSubObject(__ctrl5)
            __ctrl6 = Me.__BuildControlRadCodeBlock1()
            __parser.AddParsedSubObject(__ctrl6)
            ' The head is traced only after all six children have been added, so the trace call
            ' receives the complete head.
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 393, 3712, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As System.Web.UI.LiteralControl
            ' Text that opens the body after the head closes, followed by indentation for the next
            ' body element.
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4105, 14, True})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control8() As System.Web.UI.LiteralControl
            ' Whitespace-only literal; it affects only the spacing of the output, and the same
            ' holds for the literal built in __BuildControl__control9.
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "         ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4151, 11, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' AsyncPostBackTimeout is measured in seconds, so 3600 lets an asynchronous postback run
        ''' for up to one hour before it times out on the client.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControlRadScriptManager1() As Telerik.Web.UI.RadScriptManager
            Dim __ctrl As New Telerik.Web.UI.RadScriptManager()
            Me.RadScriptManager1 = __ctrl
            __ctrl.ID = "RadScriptManager1"
            __ctrl.AsyncPostBackTimeout = 3600
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4162, 119, False})
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control9() As System.Web.UI.LiteralControl
            Dim __ctrl As New System.Web.UI.LiteralControl(vbCrLf & "         ")
            Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 4281, 11, True})
            Return __ctrl
        End Function

        ''' <summary>
        ''' Unlike the other updated-control entries, this one keeps the default render mode and
        ''' sets UpdatePanelHeight to Unit.Empty, so no explicit height is given to the panel that
        ''' wraps the tree.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadTreeView1"
            __ctrl.UpdatePanelHeight = System.Web.UI.WebControls.Unit.Empty
            Return __ctrl
        End Function

        ''' <summary>
        ''' Fills the collection passed in rather than returning one, which is why
        ''' __BuildControl__control11 calls it on its own UpdatedControls before returning the
        ''' setting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control12(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control13()
            __ctrl.Add(__ctrl1)
        End Sub

        ''' <summary>
        ''' The tree is both the trigger and the only updated control, so a request started from
        ''' RadTreeView1 refreshes just the tree.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control11() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "RadTreeView1"
            Me.__BuildControl__control12(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' Inline render mode wraps the updated control in a span rather than a div, so the button
        ''' keeps its place in inline layout.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "SaveButton"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control15(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control16()
            __ctrl.Add(__ctrl1)
        End Sub

        ''' <summary>
        ''' Same self-refresh pattern as the tree: SaveButton triggers the request and is the only
        ''' control it updates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "SaveButton"
            Me.__BuildControl__control15(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "SaveCloseButton"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control18(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control19()
            __ctrl.Add(__ctrl1)
        End Sub

        ''' <summary>
        ''' SaveCloseButton likewise updates only itself; each setting gets its own
        ''' AjaxUpdatedControl instance built by a separate function.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control17() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "SaveCloseButton"
            Me.__BuildControl__control18(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control22() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "GeneratePinButton"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "ScramblePadPin"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds two entries, the triggering GeneratePinButton and ScramblePadPin; the order of the
        ''' Add calls only sets the order within the collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control21(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control22()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control23()
            __ctrl.Add(__ctrl2)
        End Sub

        ''' <summary>
        ''' A request from GeneratePinButton refreshes the button itself and ScramblePadPin, both
        ''' rendered inline.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "GeneratePinButton"
            Me.__BuildControl__control21(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "SecretKey"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadBarcode1"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control28() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "ClearButton"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control29() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "GenerateButton"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "AuthenticationOption"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds five entries: SecretKey, RadBarcode1, ClearButton, GenerateButton itself and
        ''' AuthenticationOption.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control25(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control26()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control27()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control28()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control29()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control30()
            __ctrl.Add(__ctrl5)
        End Sub

        ''' <summary>
        ''' GenerateButton refreshes the key field, the barcode, both the clear and generate buttons
        ''' and AuthenticationOption, so all of them come back in step after a new key is made.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control24() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "GenerateButton"
            Me.__BuildControl__control25(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        ''' <summary>
        ''' SecretKey appears again here as a new instance; the ClearButton setting does not share
        ''' the entry built for the GenerateButton setting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control33() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "SecretKey"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadBarcode1"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control35() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "ClearButton"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control36() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "ShowButton"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control37() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "GenerateButton"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control38() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "AuthenticationOption"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds six entries: the same five IDs the GenerateButton setting lists, with ShowButton
        ''' placed between ClearButton and GenerateButton.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control32(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control33()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control34()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control35()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control36()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control37()
            __ctrl.Add(__ctrl5)
            Dim __ctrl6 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control38()
            __ctrl.Add(__ctrl6)
        End Sub

        ''' <summary>
        ''' ClearButton refreshes everything that GenerateButton does, plus ShowButton.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "ClearButton"
            Me.__BuildControl__control32(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control41() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "SecretKey"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control42() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "EmailGoogleKeyButton"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control43() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "GenerateGoogleKeyButton"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control44() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "ClearGoogleKeyButton"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control45() As Telerik.Web.UI.AjaxUpdatedControl
            Dim __ctrl As New Telerik.Web.UI.AjaxUpdatedControl()
            __ctrl.ControlID = "RadBarcode1"
            __ctrl.UpdatePanelRenderMode = System.Web.UI.UpdatePanelRenderMode.Inline
            Return __ctrl
        End Function

        ''' <summary>
        ''' Adds five entries: SecretKey, EmailGoogleKeyButton, GenerateGoogleKeyButton itself,
        ''' ClearGoogleKeyButton and RadBarcode1, all inline.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Sub __BuildControl__control40(ByVal __ctrl As Telerik.Web.UI.AjaxUpdatedControlsCollection)
            Dim __ctrl1 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control41()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control42()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control43()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control44()
            __ctrl.Add(__ctrl4)
            Dim __ctrl5 As Telerik.Web.UI.AjaxUpdatedControl = Me.__BuildControl__control45()
            __ctrl.Add(__ctrl5)
        End Sub

        ''' <summary>
        ''' Unlike the GenerateButton and ClearButton settings, this list does not include
        ''' AuthenticationOption, so a request from GenerateGoogleKeyButton leaves that control as
        ''' it was rendered before.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCode()>
        Private Function __BuildControl__control39() As Telerik.Web.UI.AjaxSetting
            Dim __ctrl As New Telerik.Web.UI.AjaxSetting()
            __ctrl.AjaxControlID = "GenerateGoogleKeyButton"
            Me.__BuildControl__control40(__ctrl.UpdatedControls)
            Return __ctrl
        End Function

    End Class
End Namespace
