' Stand-in for the commercial control suite's RadGrid, written from the page's calls: a plain HTML
' table with ordinary postbacks for paging (next/previous), sorting and column filters.
Namespace Telerik.Web.UI

    ''' <summary>
    ''' Imitates a grid that renders its visible template columns as an HTML table inside a div,
    ''' asking for rows through NeedDataSource during OnLoad, on Rebind and after its own postbacks.
    ''' The page index, sort expression, sort direction and per-column filter text live in view
    ''' state. The rows are rebuilt from the data on each request with the fixed IDs r0, r1 and so
    ''' on, so their child controls exist before postback events are raised. A postback argument
    ''' such as Page$Next, Sort$name or Filter changes that state and then calls Rebind. SelectItems
    ''' filters and sorts the items, and CreateRows takes the current page from them.
    ''' </summary>
    Public Delegate Sub GridNeedDataSourceEventHandler(sender As Object, e As GridNeedDataSourceEventArgs)

    ''' <summary>
    ''' This class is empty in this stub, whereas Telerik's arguments also report why the grid is
    ''' rebinding through RebindReason.
    ''' </summary>
    Public Class GridNeedDataSourceEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' A grid of template columns. It asks for its rows (NeedDataSource) on every request while the
    ''' page loads, so the rows and the controls in them exist before postback events are raised, and
    ''' again on Rebind() and on a page, sort or filter change. The page index, sort and filters are
    ''' kept in view state; the rows are made afresh from the data each time.
    ''' </summary>
    Public Class RadGrid
        Inherits RadDataBoundControl
        Implements INamingContainer, IPostBackEventHandler

        Private _bound As Boolean
        Private _rowCount As Integer

        Public Event NeedDataSource As GridNeedDataSourceEventHandler

        Public ReadOnly Property MasterTableView As New GridTableView

        Public ReadOnly Property GroupingSettings As New GridGroupingSettings

        Public ReadOnly Property ClientSettings As New GridClientSettings

        Public ReadOnly Property FilterMenu As New GridFilterMenu

        Public Property AllowPaging As Boolean

        Public Property PageSize As Integer = 10

        Public Property AllowSorting As Boolean

        Public Property AllowFilteringByColumn As Boolean

        ''' <summary>Kept as given; the columns are those of MasterTableView.Columns.</summary>
        Public Property AutoGenerateColumns As Boolean = True

        Public Property ShowHeader As Boolean = True

        ''' <summary>Shows a line with the number of rows under the grid.</summary>
        Public Property ShowStatusBar As Boolean

        ''' <summary>Kept as given.</summary>
        Public Property EnableLinqExpressions As Boolean = True

        Private Property CurrentPageIndex As Integer
            Get
                Dim value As Object = ViewState("CurrentPageIndex")
                Return If(value Is Nothing, 0, CInt(value))
            End Get
            Set(value As Integer)
                ViewState("CurrentPageIndex") = value
            End Set
        End Property

        Private Property SortExpression As String
            Get
                Return CStr(ViewState("SortExpression"))
            End Get
            Set(value As String)
                ViewState("SortExpression") = value
            End Set
        End Property

        Private Property SortDescending As Boolean
            Get
                Return ViewState("SortDescending") IsNot Nothing AndAlso CBool(ViewState("SortDescending"))
            End Get
            Set(value As Boolean)
                ViewState("SortDescending") = value
            End Set
        End Property

        Private Property FilterText(column As GridTemplateColumn) As String
            Get
                Return CStr(ViewState("Filter$" & column.UniqueName))
            End Get
            Set(value As String)
                ViewState("Filter$" & column.UniqueName) = value
            End Set
        End Property

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        ''' <summary>Asks for the data again (NeedDataSource) and makes the rows from it.</summary>
        Public Sub Rebind()
            OnNeedDataSource(New GridNeedDataSourceEventArgs())
            CreateRows()
        End Sub

        ''' <summary>Makes the rows from DataSource as it is; asks for it first when there is none.</summary>
        Public Overrides Sub DataBind()
            OnDataBinding(EventArgs.Empty)
            If DataSource Is Nothing Then
                OnNeedDataSource(New GridNeedDataSourceEventArgs())
            End If
            CreateRows()
        End Sub

        Protected Overridable Sub OnNeedDataSource(e As GridNeedDataSourceEventArgs)
            RaiseEvent NeedDataSource(Me, e)
        End Sub

        ''' <summary>The grid binds itself (OnLoad, Rebind, its own postbacks), not at PreRender.</summary>
        Protected Overrides Sub EnsureDataBound()
        End Sub

        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Not _bound Then
                Rebind()
            End If
        End Sub

        Private Function VisibleColumns() As List(Of GridTemplateColumn)
            Dim result As New List(Of GridTemplateColumn)
            For Each column As GridTemplateColumn In MasterTableView.Columns
                If column.Visible Then
                    result.Add(column)
                End If
            Next
            Return result
        End Function

        Private Function IsFilterable(column As GridTemplateColumn) As Boolean
            Return AllowFilteringByColumn AndAlso column.AllowFiltering AndAlso column.DataField <> ""
        End Function

        Private Function IsSortable(column As GridTemplateColumn) As Boolean
            Return AllowSorting AndAlso column.SortExpression <> ""
        End Function

        Private Function PageCount() As Integer
            If Not AllowPaging OrElse PageSize <= 0 OrElse _rowCount = 0 Then
                Return 1
            End If
            Return (_rowCount + PageSize - 1) \ PageSize
        End Function

        ''' <summary>The data source's items after the column filters and the sort.</summary>
        Private Function SelectItems() As List(Of Object)
            Dim source As Object = DataSource
            Dim items As New List(Of Object)
            If TypeOf source Is IListSource Then
                source = DirectCast(source, IListSource).GetList()
            End If
            If TypeOf source Is System.Collections.IEnumerable Then
                For Each item As Object In DirectCast(source, System.Collections.IEnumerable)
                    items.Add(item)
                Next
            End If

            Dim comparison As StringComparison = If(GroupingSettings.CaseSensitive, StringComparison.CurrentCulture, StringComparison.CurrentCultureIgnoreCase)
            For Each column As GridTemplateColumn In VisibleColumns()
                Dim text As String = FilterText(column)
                If IsFilterable(column) AndAlso Not String.IsNullOrEmpty(text) Then
                    Dim field As String = column.DataField
                    ' Each filter here only keeps rows whose field text contains the typed text,
                    ' case-sensitive or not. Telerik's columns instead apply their chosen filter
                    ' function, such as EqualTo or StartsWith.
                    items = items.FindAll(Function(item) Convert.ToString(DataBinder.Eval(item, field)).IndexOf(text, comparison) >= 0)
                End If
            Next

            If Not String.IsNullOrEmpty(SortExpression) AndAlso items.Count > 1 Then
                Dim keys(items.Count - 1) As Object
                Dim order(items.Count - 1) As Integer
                For i As Integer = 0 To items.Count - 1
                    keys(i) = DataBinder.Eval(items(i), SortExpression)
                    order(i) = i
                Next
                Dim descending As Boolean = SortDescending
                Array.Sort(order, Function(x As Integer, y As Integer)
                                      Dim result As Integer = CompareValues(keys(x), keys(y))
                                      If descending Then result = -result
                                      Return If(result <> 0, result, x.CompareTo(y))
                                  End Function)
                Dim sorted As New List(Of Object)
                For Each i As Integer In order
                    sorted.Add(items(i))
                Next
                items = sorted
            End If
            Return items
        End Function

        Private Shared Function CompareValues(a As Object, b As Object) As Integer
            Dim aEmpty As Boolean = a Is Nothing OrElse Convert.IsDBNull(a)
            Dim bEmpty As Boolean = b Is Nothing OrElse Convert.IsDBNull(b)
            If aEmpty OrElse bEmpty Then
                Return If(aEmpty, 0, 1) - If(bEmpty, 0, 1)
            End If
            Return System.Collections.Comparer.Default.Compare(a, b)
        End Function

        ''' <summary>
        ''' Makes one GridItem for each row of the current page, with the same IDs (r0, r1, ...) on
        ''' every request, instantiates each visible column's ItemTemplate in its cell and binds it.
        ''' </summary>
        Private Sub CreateRows()
            Dim items As List(Of Object) = SelectItems()
            _rowCount = items.Count
            _bound = True

            Dim first As Integer = 0
            Dim count As Integer = items.Count
            If AllowPaging AndAlso PageSize > 0 Then
                CurrentPageIndex = Math.Max(0, Math.Min(CurrentPageIndex, PageCount() - 1))
                first = CurrentPageIndex * PageSize
                count = Math.Min(PageSize, items.Count - first)
            End If

            Controls.Clear()
            Dim columns As List(Of GridTemplateColumn) = VisibleColumns()
            For n As Integer = 0 To count - 1
                Dim dataItem As Object = items(first + n)
                Dim row As New GridItem(dataItem, first + n, n)
                row.ID = "r" & n
                row.EnableViewState = False
                row.CssClass = If(n Mod 2 = 0, "rgRow", "rgAltRow")
                For Each name As String In MasterTableView.ClientDataKeyNames
                    row.Attributes("data-" & name.ToLowerInvariant()) = Convert.ToString(DataBinder.Eval(dataItem, name), System.Globalization.CultureInfo.InvariantCulture)
                Next
                For Each column As GridTemplateColumn In columns
                    Dim cell As New TableCell()
                    cell.ApplyStyle(column.ItemStyle)
                    row.Cells.Add(cell)
                    If column.ItemTemplate IsNot Nothing Then
                        column.ItemTemplate.InstantiateIn(cell)
                    End If
                Next
                Controls.Add(row)
                row.DataBind()
            Next
        End Sub

        Private Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            Page.ClientScript.ValidateEvent(UniqueID, eventArgument)
            Dim parts As String() = eventArgument.Split(New Char() {"$"c}, 2)
            Select Case parts(0)
                Case "Page"
                    CurrentPageIndex += If(parts(1) = "Next", 1, -1)
                Case "Sort"
                    For Each column As GridTemplateColumn In MasterTableView.Columns
                        If column.UniqueName = parts(1) AndAlso IsSortable(column) Then
                            ' A click on the sorted column only flips between ascending and
                            ' descending. Telerik's grid, by default, returns to the unsorted
                            ' order on a third click.
                            If SortExpression = column.SortExpression Then
                                SortDescending = Not SortDescending
                            Else
                                SortExpression = column.SortExpression
                                SortDescending = False
                            End If
                        End If
                    Next
                Case "Filter"
                    For Each column As GridTemplateColumn In VisibleColumns()
                        If IsFilterable(column) Then
                            FilterText(column) = Page.Request.Form(FilterFieldName(column))
                        End If
                    Next
                    CurrentPageIndex = 0
            End Select
            Rebind()
        End Sub

        Private Function FilterFieldName(column As GridTemplateColumn) As String
            Return UniqueID & "$Filter$" & column.UniqueName
        End Function

        ''' <summary>A postback script for the argument, registered for event validation (only while rendering).</summary>
        Private Function PostBackScript(argument As String) As String
            Page.ClientScript.RegisterForEventValidation(UniqueID, argument)
            Return Page.ClientScript.GetPostBackEventReference(Me, argument)
        End Function

        Protected Overrides Sub OnPreRender(e As EventArgs)
            MyBase.OnPreRender(e)
            Page.ClientScript.GetPostBackEventReference(Me, "")
        End Sub

        Protected Overrides Sub AddAttributesToRender(writer As HtmlTextWriter)
            If CssClass = "" Then
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "RadGrid RadGrid_" & Skin)
            End If
            MyBase.AddAttributesToRender(writer)
        End Sub

        Protected Overrides Sub RenderContents(writer As HtmlTextWriter)
            Dim columns As List(Of GridTemplateColumn) = VisibleColumns()
            Dim span As String = Math.Max(1, columns.Count).ToString()

            writer.AddAttribute(HtmlTextWriterAttribute.Class, If(ClientSettings.EnableRowHoverStyle, "rgMasterTable rgHoverRows", "rgMasterTable"))
            writer.AddStyleAttribute(HtmlTextWriterStyle.Width, "100%")
            writer.RenderBeginTag(HtmlTextWriterTag.Table)
            writer.RenderBeginTag(HtmlTextWriterTag.Thead)

            If ShowHeader Then
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgHeaderRow")
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                For Each column As GridTemplateColumn In columns
                    If column.HeaderStyle.CssClass = "" Then
                        writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgHeader")
                    End If
                    column.HeaderStyle.AddAttributesToRender(writer)
                    writer.RenderBeginTag(HtmlTextWriterTag.Th)
                    If IsSortable(column) Then
                        writer.AddAttribute(HtmlTextWriterAttribute.Href, "javascript:" & PostBackScript("Sort$" & column.UniqueName))
                        writer.AddAttribute(HtmlTextWriterAttribute.Title, "Click here to sort")
                        writer.RenderBeginTag(HtmlTextWriterTag.A)
                        writer.WriteEncodedText(column.HeaderText)
                        writer.RenderEndTag()
                        If SortExpression = column.SortExpression Then
                            writer.Write(If(SortDescending, " &#9660;", " &#9650;"))
                        End If
                    Else
                        writer.WriteEncodedText(column.HeaderText)
                    End If
                    writer.RenderEndTag()
                Next
                writer.RenderEndTag()
            End If

            If AllowFilteringByColumn Then
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgFilterRow")
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                For Each column As GridTemplateColumn In columns
                    writer.RenderBeginTag(HtmlTextWriterTag.Td)
                    If IsFilterable(column) Then
                        Dim script As String = PostBackScript("Filter")
                        writer.AddAttribute(HtmlTextWriterAttribute.Type, "text")
                        writer.AddAttribute(HtmlTextWriterAttribute.Name, FilterFieldName(column))
                        writer.AddAttribute(HtmlTextWriterAttribute.Value, If(FilterText(column), ""))
                        writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgFilterBox")
                        writer.AddAttribute("onkeydown", "if(event.keyCode==13){" & script & ";return false;}")
                        If Not column.FilterControlWidth.IsEmpty Then
                            writer.AddStyleAttribute(HtmlTextWriterStyle.Width, column.FilterControlWidth.ToString())
                        End If
                        writer.RenderBeginTag(HtmlTextWriterTag.Input)
                        writer.RenderEndTag()
                        writer.Write(" ")
                        writer.AddAttribute(HtmlTextWriterAttribute.Type, "button")
                        writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgFilter")
                        writer.AddAttribute(HtmlTextWriterAttribute.Value, "Filter")
                        writer.AddAttribute(HtmlTextWriterAttribute.Title, "Show the rows that contain this text")
                        writer.AddAttribute(HtmlTextWriterAttribute.Onclick, script)
                        writer.RenderBeginTag(HtmlTextWriterTag.Input)
                        writer.RenderEndTag()
                    End If
                    writer.RenderEndTag()
                Next
                writer.RenderEndTag()
            End If

            writer.RenderEndTag()
            writer.RenderBeginTag(HtmlTextWriterTag.Tbody)
            If Controls.Count = 0 Then
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgNoRecords")
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                writer.AddAttribute(HtmlTextWriterAttribute.Colspan, span)
                writer.RenderBeginTag(HtmlTextWriterTag.Td)
                writer.Write("No records to display.")
                writer.RenderEndTag()
                writer.RenderEndTag()
            Else
                RenderChildren(writer)
            End If
            writer.RenderEndTag()

            If AllowPaging Then
                writer.RenderBeginTag(HtmlTextWriterTag.Tfoot)
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgPager")
                writer.RenderBeginTag(HtmlTextWriterTag.Tr)
                writer.AddAttribute(HtmlTextWriterAttribute.Colspan, span)
                writer.RenderBeginTag(HtmlTextWriterTag.Td)
                ' Only previous and next links are rendered here, while Telerik's default pager
                ' also shows numbered page links.
                RenderPagerLink(writer, "Prev", "&lt; Prev", CurrentPageIndex > 0)
                writer.Write(" Page " & (CurrentPageIndex + 1) & " of " & PageCount() & " ")
                RenderPagerLink(writer, "Next", "Next &gt;", CurrentPageIndex < PageCount() - 1)
                writer.RenderEndTag()
                writer.RenderEndTag()
                writer.RenderEndTag()
            End If
            writer.RenderEndTag()

            If ShowStatusBar Then
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgStatus")
                writer.RenderBeginTag(HtmlTextWriterTag.Div)
                writer.Write(_rowCount & If(_rowCount = 1, " item", " items"))
                writer.RenderEndTag()
            End If
        End Sub

        Private Sub RenderPagerLink(writer As HtmlTextWriter, direction As String, text As String, enabled As Boolean)
            If enabled Then
                writer.AddAttribute(HtmlTextWriterAttribute.Href, "javascript:" & PostBackScript("Page$" & direction))
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgPage" & direction)
                writer.RenderBeginTag(HtmlTextWriterTag.A)
            Else
                writer.AddAttribute(HtmlTextWriterAttribute.Class, "rgPage" & direction & " rgDisabled")
                writer.RenderBeginTag(HtmlTextWriterTag.Span)
            End If
            writer.Write(text)
            writer.RenderEndTag()
        End Sub

    End Class

End Namespace
