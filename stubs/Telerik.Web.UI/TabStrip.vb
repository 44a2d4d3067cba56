' Stand-in for the commercial control suite's RadTabStrip and RadMultiPage, written from the page's
' calls: a list of tabs tied to a multipage, switched in the browser by a small inline script, with
' the chosen index kept in hidden fields so it survives a postback.
Namespace Telerik.Web.UI

    ''' <summary>
    ''' Orientation is stored but never read when rendering, so the tabs always render as one
    ''' horizontal row above the content. The library's strip also offers bottom and vertical
    ''' orientations.
    ''' </summary>
    Public Enum TabStripOrientation
        HorizontalTop = 0
    End Enum

    ''' <summary>One tab of a RadTabStrip. Tab i shows page view i of the strip's multipage.</summary>
    Public Class RadTab
        Inherits Control

        Private _visible As Boolean = True

        Public Property Text As String = ""
        Public Property Enabled As Boolean = True

        ''' <summary>A hidden tab is not rendered.</summary>
        Public Overrides Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
            End Set
        End Property

        Friend Property Owner As RadTabStrip

        ''' <summary>True when this is the owner's selected tab; setting True selects it.</summary>
        Public Property Selected As Boolean
            Get
                Return Owner IsNot Nothing AndAlso Owner.SelectedIndex = Owner.Tabs.IndexOf(Me)
            End Get
            Set(value As Boolean)
                If Owner Is Nothing Then Return
                If value Then
                    Owner.SelectedIndex = Owner.Tabs.IndexOf(Me)
                ElseIf Selected Then
                    Owner.SelectedIndex = -1
                End If
            End Set
        End Property

    End Class

    Public Class RadTabCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadTab)

        Private ReadOnly _owner As RadTabStrip

        Friend Sub New(owner As RadTabStrip)
            _owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As RadTab)
            item.Owner = _owner
            MyBase.InsertItem(index, item)
        End Sub

    End Class

    ''' <summary>
    ''' Renders its tabs as a list; a click on an enabled tab selects it in the browser, shows the
    ''' multipage's page view with the same index and writes the index into the strip's and the
    ''' multipage's hidden fields. Those fields post back as SelectedIndex.
    ''' </summary>
    Public Class RadTabStrip
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Private ReadOnly _tabs As RadTabCollection

        Public Sub New()
            _tabs = New RadTabCollection(Me)
        End Sub

        Public ReadOnly Property Tabs As RadTabCollection
            Get
                Return _tabs
            End Get
        End Property

        Public Property Orientation As TabStripOrientation = TabStripOrientation.HorizontalTop
        Public Property MultiPageID As String = ""

        ''' <summary>Tab clicks switch page views in the browser without a postback, so nothing is validated.</summary>
        Public Property CausesValidation As Boolean = True

        Public Property SelectedIndex As Integer
            Get
                Dim value As Object = ViewState("SelectedIndex")
                If value Is Nothing Then Return -1
                Return CInt(value)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        Public Function FindTabByText(text As String) As RadTab
            For Each tab As RadTab In _tabs
                If tab.Text = text Then Return tab
            Next
            Return Nothing
        End Function

        ''' <summary>The multipage that MultiPageID names, looked up from this strip.</summary>
        Private Function FindMultiPage() As RadMultiPage
            If String.IsNullOrEmpty(MultiPageID) Then Return Nothing
            Dim found As Control = Nothing
            If NamingContainer IsNot Nothing Then found = NamingContainer.FindControl(MultiPageID)
            If found Is Nothing AndAlso Page IsNot Nothing Then found = Page.FindControl(MultiPageID)
            Return TryCast(found, RadMultiPage)
        End Function

        Private ReadOnly Property StateFieldID As String
            Get
                Return ClientID & "_state"
            End Get
        End Property

#Region "View state"

        ''' <summary>The tabs come from the builder on every request; what code changed on them is kept.</summary>
        Protected Overrides Function SaveViewState() As Object
            Dim tabStates(_tabs.Count - 1) As Object
            For i As Integer = 0 To _tabs.Count - 1
                tabStates(i) = New Object() {_tabs(i).Text, _tabs(i).Visible, _tabs(i).Enabled}
            Next
            Return New Pair(MyBase.SaveViewState(), tabStates)
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state As Pair = TryCast(savedState, Pair)
            If state Is Nothing Then
                MyBase.LoadViewState(savedState)
                Return
            End If
            MyBase.LoadViewState(state.First)
            Dim tabStates As Object() = TryCast(state.Second, Object())
            If tabStates Is Nothing Then Return
            For i As Integer = 0 To Math.Min(tabStates.Length, _tabs.Count) - 1
                Dim tabState As Object() = CType(tabStates(i), Object())
                _tabs(i).Text = CStr(tabState(0))
                _tabs(i).Visible = CBool(tabState(1))
                _tabs(i).Enabled = CBool(tabState(2))
            Next
        End Sub

#End Region

        ''' <summary>
        ''' Always returns False, so RaisePostDataChangedEvent is never called and the strip raises
        ''' no change event. A posted index that does not parse, or that lies outside -1 to
        ''' Tabs.Count - 1, leaves SelectedIndex as it was.
        ''' </summary>
        Public Function LoadPostData(postDataKey As String, postCollection As System.Collections.Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = postCollection(postDataKey)
            If posted Is Nothing Then Return False
            Page.ClientScript.ValidateEvent(UniqueID, posted)
            Dim index As Integer
            If Integer.TryParse(posted, index) AndAlso index >= -1 AndAlso index < _tabs.Count Then
                SelectedIndex = index
            End If
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

#Region "Rendering"

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            If Page IsNot Nothing Then
                Page.ClientScript.RegisterClientScriptBlock(GetType(RadTabStrip), "RadTabStrip_Style", TabStyle, False)
                Page.ClientScript.RegisterClientScriptBlock(GetType(RadTabStrip), "RadTabStrip_Select", TabScript, True)
            End If
        End Sub

        ''' <summary>The tabs side by side; the selected one stands out, a disabled one is greyed.</summary>
        Private Const TabStyle As String =
            "<style type=""text/css"">" & vbLf &
            ".rtsUL { list-style: none; margin: 0; padding: 0; border-bottom: 1px solid #bbb; }" & vbLf &
            ".rtsLI { display: inline-block; margin: 0 2px -1px 0; }" & vbLf &
            ".rtsLink { display: inline-block; padding: 6px 12px; border: 1px solid #bbb; background-color: #f2f2f2; color: inherit; text-decoration: none; cursor: pointer; }" & vbLf &
            ".rtsSelected .rtsLink { background-color: #fff; border-bottom-color: #fff; font-weight: bold; }" & vbLf &
            ".rtsDisabled .rtsLink { color: #999; cursor: default; }" & vbLf &
            "</style>" & vbLf

        ''' <summary>
        ''' Selects tab "index" of the strip that holds "link": marks its list item, stores the
        ''' index in the strip's and the multipage's hidden fields and shows only that page view.
        ''' </summary>
        Private Const TabScript As String =
            "function RadTabStrip_Select(link, index) {" & vbLf &
            "    var item = link.parentNode, list = item.parentNode, strip = list.parentNode;" & vbLf &
            "    var items = list.getElementsByTagName('li');" & vbLf &
            "    for (var i = 0; i < items.length; i++) {" & vbLf &
            "        items[i].className = items[i].className.replace(/\s*\brtsSelected\b/g, '');" & vbLf &
            "    }" & vbLf &
            "    item.className += ' rtsSelected';" & vbLf &
            "    document.getElementById(strip.id + '_state').value = index;" & vbLf &
            "    var multiPageId = strip.getAttribute('data-multipage');" & vbLf &
            "    if (multiPageId) {" & vbLf &
            "        document.getElementById(multiPageId + '_state').value = index;" & vbLf &
            "        var views = document.querySelectorAll('div[data-pageview-of=""' + multiPageId + '""]');" & vbLf &
            "        for (var j = 0; j < views.length; j++) {" & vbLf &
            "            views[j].style.display = (j == index) ? '' : 'none';" & vbLf &
            "        }" & vbLf &
            "    }" & vbLf &
            "    return false;" & vbLf &
            "}" & vbLf

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            Dim multiPage As RadMultiPage = FindMultiPage()
            If multiPage IsNot Nothing Then writer.AddAttribute("data-multipage", multiPage.ClientID)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim selected As Integer = SelectedIndex
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(HtmlTextWriterAttribute.Id, StateFieldID)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, selected.ToString(System.Globalization.CultureInfo.InvariantCulture))
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            If Page IsNot Nothing Then
                Page.ClientScript.RegisterForEventValidation(UniqueID, selected.ToString(System.Globalization.CultureInfo.InvariantCulture))
            End If

            writer.AddAttribute(HtmlTextWriterAttribute.Class, "rtsUL")
            writer.RenderBeginTag(HtmlTextWriterTag.Ul)
            For i As Integer = 0 To _tabs.Count - 1
                Dim tab As RadTab = _tabs(i)
                If Not tab.Visible Then Continue For
                Dim choosable As Boolean = tab.Enabled AndAlso IsEnabled
                Dim itemClass As String = "rtsLI"
                If i = selected Then itemClass &= " rtsSelected"
                If Not choosable Then itemClass &= " rtsDisabled"
                writer.AddAttribute(HtmlTextWriterAttribute.Class, itemClass)
                writer.RenderBeginTag(HtmlTextWriterTag.Li)
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rtsLink")
                If choosable Then
                    Dim index As String = i.ToString(System.Globalization.CultureInfo.InvariantCulture)
                    writer.AddAttribute(HtmlTextWriterAttribute.Href, "#")
                    ' A tab click only runs the inline script and never posts back, and the strip
                    ' has no AutoPostBack setting or TabClick event. The library's RadTabStrip
                    ' posts back and raises TabClick when AutoPostBack is True. The selection
                    ' therefore reaches the server only through the hidden field on the next
                    ' postback made by some other control.
                    writer.AddAttribute(HtmlTextWriterAttribute.Onclick, "return RadTabStrip_Select(this, " & index & ");")
                    If Page IsNot Nothing Then Page.ClientScript.RegisterForEventValidation(UniqueID, index)
                Else
                    writer.AddAttribute("aria-disabled", "true")
                End If
                writer.RenderBeginTag(HtmlTextWriterTag.A)
                writer.WriteEncodedText(tab.Text)
                writer.RenderEndTag()
                writer.RenderEndTag()
            Next
            writer.RenderEndTag()
        End Sub

#End Region

    End Class

    ''' <summary>
    ''' Holds RadPageView children and shows the selected one; the literal markup between page
    ''' views renders as it is. Its hidden field (written by the tab strip's script) posts the
    ''' selected index back.
    ''' </summary>
    Public Class RadMultiPage
        Inherits RadWebControl
        Implements IPostBackDataHandler

        Public Property SelectedIndex As Integer
            Get
                Dim value As Object = ViewState("SelectedIndex")
                If value Is Nothing Then Return -1
                Return CInt(value)
            End Get
            Set(value As Integer)
                ViewState("SelectedIndex") = value
            End Set
        End Property

        ''' <summary>The RadPageView children, in order.</summary>
        Friend Function PageViews() As List(Of RadPageView)
            Dim views As New List(Of RadPageView)()
            For Each child As Control In Controls
                Dim view As RadPageView = TryCast(child, RadPageView)
                If view IsNot Nothing Then views.Add(view)
            Next
            Return views
        End Function

        Public Function FindPageViewByID(id As String) As RadPageView
            For Each view As RadPageView In PageViews()
                If view.ID = id Then Return view
            Next
            Return Nothing
        End Function

        Public Function LoadPostData(postDataKey As String, postCollection As System.Collections.Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = postCollection(postDataKey)
            If posted Is Nothing Then Return False
            Page.ClientScript.ValidateEvent(UniqueID, posted)
            Dim index As Integer
            If Integer.TryParse(posted, index) AndAlso index >= -1 AndAlso index < PageViews().Count Then
                SelectedIndex = index
            End If
            Return False
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
        End Sub

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        ''' <summary>
        ''' Every page view is rendered, and the unselected ones are hidden with display:none, so
        ''' switching tabs in the browser needs no round trip. Each index from 0 to the number of
        ''' page views minus 1 is registered, so any view the script selects passes ValidateEvent in
        ''' LoadPostData.
        ''' </summary>
        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim selected As String = SelectedIndex.ToString(System.Globalization.CultureInfo.InvariantCulture)
            writer.AddAttribute(HtmlTextWriterAttribute.Type, "hidden")
            writer.AddAttribute(HtmlTextWriterAttribute.Id, ClientID & "_state")
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            writer.AddAttribute(HtmlTextWriterAttribute.Value, selected)
            writer.RenderBeginTag(HtmlTextWriterTag.Input)
            writer.RenderEndTag()
            If Page IsNot Nothing Then
                ' Any page view may be chosen in the browser.
                Page.ClientScript.RegisterForEventValidation(UniqueID, selected)
                For i As Integer = 0 To PageViews().Count - 1
                    Page.ClientScript.RegisterForEventValidation(UniqueID, i.ToString(System.Globalization.CultureInfo.InvariantCulture))
                Next
            End If
            MyBase.RenderContents(writer)
        End Sub

    End Class

    ''' <summary>One page of a RadMultiPage: a div, hidden unless it is the selected one.</summary>
    Public Class RadPageView
        Inherits RadWebControl

        Private ReadOnly Property Owner As RadMultiPage
            Get
                Return TryCast(Parent, RadMultiPage)
            End Get
        End Property

        ''' <summary>True when this is the owner's selected page view; setting True selects it.</summary>
        Public Property Selected As Boolean
            Get
                Dim multiPage As RadMultiPage = Owner
                Return multiPage IsNot Nothing AndAlso multiPage.SelectedIndex = multiPage.PageViews().IndexOf(Me)
            End Get
            Set(value As Boolean)
                Dim multiPage As RadMultiPage = Owner
                If multiPage Is Nothing Then Return
                If value Then
                    multiPage.SelectedIndex = multiPage.PageViews().IndexOf(Me)
                ElseIf Selected Then
                    multiPage.SelectedIndex = -1
                End If
            End Set
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            Dim multiPage As RadMultiPage = Owner
            If multiPage IsNot Nothing Then writer.AddAttribute("data-pageview-of", multiPage.ClientID)
            If Not Selected Then writer.AddStyleAttribute(HtmlTextWriterStyle.Display, "none")
        End Sub

    End Class

End Namespace
