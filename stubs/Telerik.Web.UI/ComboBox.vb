' Stand-in for the commercial control suite's RadComboBox, written from the page's calls: a plain
' HTML drop-down (<select>) that keeps its items and selection in view state and posts its value.
Namespace Telerik.Web.UI

    ''' <summary>How SortItems orders a combo's items.</summary>
    Public Enum RadComboBoxSort
        None = 0
        Ascending = 1
    End Enum

    ''' <summary>What SelectedIndexChanged reports: the chosen item and the one chosen before.</summary>
    Public Class RadComboBoxSelectedIndexChangedEventArgs
        Inherits EventArgs

        Public Sub New(text As String, oldText As String, value As String, oldValue As String)
            Me.Text = text
            Me.OldText = oldText
            Me.Value = value
            Me.OldValue = oldValue
        End Sub

        Public ReadOnly Property Text As String
        Public ReadOnly Property OldText As String
        Public ReadOnly Property Value As String
        Public ReadOnly Property OldValue As String

    End Class

    Public Delegate Sub RadComboBoxSelectedIndexChangedEventHandler(sender As Object, e As RadComboBoxSelectedIndexChangedEventArgs)

    ''' <summary>
    ''' One entry of a RadComboBox. It is a WebControl for the properties the page sets on it
    ''' (CssClass, Font, ToolTip, BackColor, Enabled, attributes); the combo that holds it keeps
    ''' its state and renders it as an option.
    ''' </summary>
    Public Class RadComboBoxItem
        Inherits WebControl

        Private _visible As Boolean = True

        Public Property Text As String = ""
        Public Property Value As String = ""
        Public Property ImageUrl As String = ""
        Public Property IsSeparator As Boolean

        ''' <summary>Set by the owning combo: at most one of its items is selected.</summary>
        Friend Property Selected As Boolean

        ''' <summary>An item with Visible False is not rendered, so it can't be chosen.</summary>
        Public Overrides Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
            End Set
        End Property

        ''' <summary>An item the user can pick: shown, enabled and not a separator.</summary>
        Friend ReadOnly Property IsChoosable As Boolean
            Get
                Return _visible AndAlso Enabled AndAlso Not IsSeparator
            End Get
        End Property

        Private Const FlagSeparator As Integer = 1
        Private Const FlagEnabled As Integer = 2
        Private Const FlagVisible As Integer = 4
        Private Const FlagSelected As Integer = 8
        Private Const FlagItalic As Integer = 16

        ''' <summary>The item's state as the combo stores it in view state.</summary>
        Friend Function SaveState() As Object()
            Dim flags As Integer = 0
            If IsSeparator Then flags = flags Or FlagSeparator
            If Enabled Then flags = flags Or FlagEnabled
            If _visible Then flags = flags Or FlagVisible
            If Selected Then flags = flags Or FlagSelected
            If Font.Italic Then flags = flags Or FlagItalic
            Dim backColorValue As Object = Nothing
            If Not BackColor.IsEmpty Then backColorValue = BackColor.ToArgb()
            Return New Object() {Text, Value, ToolTip, ImageUrl, CssClass, backColorValue, flags, Attributes("style")}
        End Function

        Friend Shared Function FromState(state As Object()) As RadComboBoxItem
            Dim item As New RadComboBoxItem()
            item.Text = CStr(state(0))
            item.Value = CStr(state(1))
            item.ToolTip = CStr(state(2))
            item.ImageUrl = CStr(state(3))
            item.CssClass = CStr(state(4))
            If state(5) IsNot Nothing Then item.BackColor = System.Drawing.Color.FromArgb(CInt(state(5)))
            Dim flags As Integer = CInt(state(6))
            item.IsSeparator = (flags And FlagSeparator) <> 0
            item.Enabled = (flags And FlagEnabled) <> 0
            item._visible = (flags And FlagVisible) <> 0
            item.Selected = (flags And FlagSelected) <> 0
            If (flags And FlagItalic) <> 0 Then item.Font.Italic = True
            If state(7) IsNot Nothing Then item.Attributes("style") = CStr(state(7))
            Return item
        End Function

    End Class

    ''' <summary>The items of a RadComboBox, in display order.</summary>
    Public Class RadComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadComboBoxItem)

        Public Function FindItemByText(text As String) As RadComboBoxItem
            For Each item As RadComboBoxItem In Me
                If item.Text = text Then Return item
            Next
            Return Nothing
        End Function

        Public Function FindItemByValue(value As String) As RadComboBoxItem
            For Each item As RadComboBoxItem In Me
                If item.Value = value Then Return item
            Next
            Return Nothing
        End Function

        ''' <summary>Orders the items by Text (culture-aware); items with equal text keep their order.</summary>
        Public Sub Sort()
            Dim sorted As List(Of RadComboBoxItem) = Me.OrderBy(Function(item) item.Text, StringComparer.CurrentCulture).ToList()
            Clear()
            For Each item As RadComboBoxItem In sorted
                Add(item)
            Next
        End Sub

    End Class

    ''' <summary>
    ''' A drop-down of items. Renders &lt;select id="ClientID" name="UniqueID"&gt; whose option
    ''' values are the items' Values; the chosen value posts back (at once with AutoPostBack) and
    ''' SelectedIndexChanged is raised when it differs from the item shown before.
    ''' </summary>
    Public Class RadComboBox
        Inherits ControlItemContainer
        Implements IPostBackDataHandler

        Private ReadOnly _items As New RadComboBoxItemCollection()
        Private _oldText As String
        Private _oldValue As String

        Public Event SelectedIndexChanged As RadComboBoxSelectedIndexChangedEventHandler

        Public ReadOnly Property Items As RadComboBoxItemCollection
            Get
                Return _items
            End Get
        End Property

        Public Property AutoPostBack As Boolean
        Public Property Sort As RadComboBoxSort = RadComboBoxSort.None
        Public Property DropDownWidth As Unit = Unit.Empty
        Public Property MaxHeight As Unit = Unit.Empty

        ''' <summary>The index of the selected item, -1 when none is selected.</summary>
        Public Property SelectedIndex As Integer
            Get
                For i As Integer = 0 To _items.Count - 1
                    If _items(i).Selected Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                For i As Integer = 0 To _items.Count - 1
                    _items(i).Selected = (i = value)
                Next
            End Set
        End Property

        ''' <summary>
        ''' The selected item's Value ("" when none is selected). Setting a value that no item has
        ''' selects nothing.
        ''' </summary>
        Public Property SelectedValue As String
            Get
                Dim index As Integer = SelectedIndex
                If index < 0 Then Return ""
                Return _items(index).Value
            End Get
            Set(value As String)
                If value Is Nothing Then value = ""
                Dim found As Integer = -1
                For i As Integer = 0 To _items.Count - 1
                    If Not _items(i).IsSeparator AndAlso _items(i).Value = value Then
                        found = i
                        Exit For
                    End If
                Next
                SelectedIndex = found
            End Set
        End Property

        Public Function FindItemByValue(value As String) As RadComboBoxItem
            Return _items.FindItemByValue(value)
        End Function

        ''' <summary>Orders the items as the Sort property says; None leaves them as they are.</summary>
        Public Sub SortItems()
            If Sort = RadComboBoxSort.Ascending Then _items.Sort()
        End Sub

        ''' <summary>
        ''' The page binds its combos without a DataSource, so binding keeps the items it added.
        ''' </summary>
        Protected Overrides Sub PerformSelect()
            OnDataBinding(EventArgs.Empty)
            RequiresDataBinding = False
            OnDataBound(EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' The item the browser shows: the selected one when it is rendered, else the first one
        ''' that can be chosen (a select with no selected option shows its first enabled option).
        ''' </summary>
        Private Function ShownIndex() As Integer
            Dim index As Integer = SelectedIndex
            If index >= 0 AndAlso _items(index).Visible Then Return index
            For i As Integer = 0 To _items.Count - 1
                If _items(i).IsChoosable Then Return i
            Next
            Return -1
        End Function

#Region "View state"

        ''' <summary>Items added or changed by code (not only by the builder) must survive postbacks.</summary>
        Protected Overrides Function SaveViewState() As Object
            Dim itemStates(_items.Count - 1) As Object
            For i As Integer = 0 To _items.Count - 1
                itemStates(i) = _items(i).SaveState()
            Next
            Return New Pair(MyBase.SaveViewState(), itemStates)
        End Function

        Protected Overrides Sub LoadViewState(savedState As Object)
            Dim state As Pair = TryCast(savedState, Pair)
            If state Is Nothing Then
                MyBase.LoadViewState(savedState)
                Return
            End If
            MyBase.LoadViewState(state.First)
            Dim itemStates As Object() = TryCast(state.Second, Object())
            If itemStates IsNot Nothing Then
                _items.Clear()
                For Each itemState As Object In itemStates
                    _items.Add(RadComboBoxItem.FromState(CType(itemState, Object())))
                Next
            End If
        End Sub

#End Region

#Region "Postback"

        Public Function LoadPostData(postDataKey As String, postCollection As System.Collections.Specialized.NameValueCollection) As Boolean Implements IPostBackDataHandler.LoadPostData
            Dim posted As String = postCollection(postDataKey)
            If posted Is Nothing Then Return False
            Page.ClientScript.ValidateEvent(UniqueID, posted)

            Dim newIndex As Integer = -1
            For i As Integer = 0 To _items.Count - 1
                If _items(i).IsChoosable AndAlso _items(i).Value = posted Then
                    newIndex = i
                    Exit For
                End If
            Next
            If newIndex < 0 Then Return False

            Dim oldIndex As Integer = ShownIndex()
            If oldIndex >= 0 Then
                _oldText = _items(oldIndex).Text
                _oldValue = _items(oldIndex).Value
            Else
                _oldText = ""
                _oldValue = ""
            End If
            SelectedIndex = newIndex
            Return newIndex <> oldIndex
        End Function

        Public Sub RaisePostDataChangedEvent() Implements IPostBackDataHandler.RaisePostDataChangedEvent
            If AutoPostBack AndAlso CausesValidation Then Page.Validate()
            Dim index As Integer = SelectedIndex
            If index < 0 Then Return
            RaiseEvent SelectedIndexChanged(Me, New RadComboBoxSelectedIndexChangedEventArgs(_items(index).Text, _oldText, _items(index).Value, _oldValue))
        End Sub

#End Region

#Region "Rendering"

        ''' <summary>Written as the disabled attribute, so a disabled control posts nothing.</summary>
        Public Overrides ReadOnly Property SupportsDisabledAttribute As Boolean
            Get
                Return True
            End Get
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Select
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            MyBase.AddAttributesToRender(writer)
            writer.AddAttribute(HtmlTextWriterAttribute.Name, UniqueID)
            ' A native drop-down list has no width of its own, so DropDownWidth can only widen
            ' the box when no Width is set.
            If Width.IsEmpty AndAlso Not DropDownWidth.IsEmpty Then
                writer.AddStyleAttribute(HtmlTextWriterStyle.Width, DropDownWidth.ToString(System.Globalization.CultureInfo.InvariantCulture))
            End If
            If Not MaxHeight.IsEmpty Then
                writer.AddStyleAttribute("max-height", MaxHeight.ToString(System.Globalization.CultureInfo.InvariantCulture))
            End If
            If AutoPostBack AndAlso IsEnabled AndAlso Page IsNot Nothing Then
                ' Asked for while rendering, as ASP.NET's own lists do, so the hidden fields it
                ' registers are written once.
                Dim options As New PostBackOptions(Me, String.Empty)
                options.PerformValidation = CausesValidation AndAlso Page.GetValidators(String.Empty).Count > 0
                writer.AddAttribute(HtmlTextWriterAttribute.Onchange, Page.ClientScript.GetPostBackEventReference(options, False))
            End If
        End Sub

        Protected Overrides Sub Render(writer As HtmlTextWriter)
            If Page IsNot Nothing Then Page.VerifyRenderingInServerForm(Me)
            MyBase.Render(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            For Each item As RadComboBoxItem In _items
                If Not item.Visible Then Continue For
                writer.WriteLine()
                writer.WriteBeginTag("option")
                writer.WriteAttribute("value", item.Value, True)
                If item.Selected Then writer.WriteAttribute("selected", "selected")
                If Not item.IsChoosable Then writer.WriteAttribute("disabled", "disabled")
                Dim cssClass As String = item.CssClass
                If item.IsSeparator Then cssClass = ("rcbSeparator " & cssClass).Trim()
                If cssClass <> "" Then writer.WriteAttribute("class", cssClass, True)
                If Not String.IsNullOrEmpty(item.ToolTip) Then writer.WriteAttribute("title", item.ToolTip, True)
                Dim style As String = ItemStyle(item)
                If style <> "" Then writer.WriteAttribute("style", style, True)
                writer.Write(HtmlTextWriter.TagRightChar)
                If item.IsSeparator AndAlso item.Text = "" Then
                    writer.Write("&#8212;&#8212;&#8212;&#8212;&#8212;&#8212;")
                Else
                    writer.WriteEncodedText(item.Text)
                End If
                writer.WriteEndTag("option")
                ' Only values the user can actually pick are accepted back.
                If item.IsChoosable AndAlso Page IsNot Nothing Then
                    Page.ClientScript.RegisterForEventValidation(UniqueID, item.Value)
                End If
            Next
            writer.WriteLine()
        End Sub

        ''' <summary>An item's image, colour and own style, as far as an option element shows them.</summary>
        Private Function ItemStyle(item As RadComboBoxItem) As String
            Dim style As New System.Text.StringBuilder()
            If Not String.IsNullOrEmpty(item.ImageUrl) Then
                style.Append("background-image:url(").Append(ResolveUrl(item.ImageUrl)).Append(");background-repeat:no-repeat;background-position:2px center;padding-left:22px;")
            End If
            If Not item.BackColor.IsEmpty Then
                style.Append("background-color:").Append(System.Drawing.ColorTranslator.ToHtml(item.BackColor)).Append(";")
            End If
            If item.Font.Italic Then style.Append("font-style:italic;")
            Dim own As String = item.Attributes("style")
            If Not String.IsNullOrEmpty(own) Then style.Append(own)
            Return style.ToString()
        End Function

#End Region

    End Class

End Namespace
