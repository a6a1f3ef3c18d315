' Stands in for Telerik.Web.UI (which cannot be had here): the grid. Raises NeedDataSource whenever it needs rows
' (in Load on every request, after Rebind(), page, sort and page size changes), builds one GridDataItem per row of
' the current page with each column's template bound in it, renders a table with sort links and a Prev/Next
' pager, and raises ItemDataBound and ItemCommand (commands bubbled from the templates).

Namespace Telerik.Web.UI
    Public Enum GridKnownFunction
        NoFilter
        ''' <summary>
        ''' GridKnownFunction has only NoFilter and Contains here; the real enum has many more
        ''' filter functions, such as StartsWith and EqualTo.
        ''' </summary>
        Contains
    End Enum

    Public Enum GridPagerMode
        ''' <summary>
        ''' Only NextPrev exists here, while the real GridPagerMode also has NumericPages,
        ''' NextPrevAndNumeric and other modes; this stub never reads Mode and always draws a
        ''' Prev/Next pager.
        ''' </summary>
        NextPrev
    End Enum

    Public Class GridPagerStyle
        Public Property Mode As GridPagerMode
    End Class

    Public Class GridSelecting
        Public Property AllowRowSelect As Boolean
        Public Property UseClientSelectColumnOnly As Boolean
    End Class

    Public Class GridResizing
        Public Property AllowResizeToFit As Boolean
        Public Property AllowColumnResize As Boolean
        Public Property AllowRowResize As Boolean
        Public Property ResizeGridOnColumnResize As Boolean
        Public Property ClipCellContentOnResize As Boolean
        Public Property EnableRealTimeResize As Boolean
    End Class

    ''' <summary>
    ''' This stub reads none of these client settings, so clicking a row never selects it and
    ''' columns are never resized or reordered in the browser, as the real RadGrid does when they
    ''' are set.
    ''' </summary>
    Public Class GridClientSettings
        Public Enum GridColumnsReorderMethod
            Swap
            Reorder
        End Enum
        Public Property AllowColumnsReorder As Boolean
        Public Property ReorderColumnsOnClient As Boolean
        Public Property ColumnsReorderMethod As GridColumnsReorderMethod
        Public Property EnableRowHoverStyle As Boolean
        Public ReadOnly Property Selecting As New GridSelecting
        Public ReadOnly Property Resizing As New GridResizing
    End Class

    Public Class GridGroupingSettings
        Public Property CaseSensitive As Boolean
    End Class

    Public Class GridFilterMenu
        Public Property Skin As String
        Public Property EnableTheming As Boolean
        Public ReadOnly Property CollapseAnimation As New AnimationSettings
    End Class

    ' ---- columns ----

    Public MustInherit Class GridColumn
        Public Property UniqueName As String
        Public Property SortExpression As String
        Public Property HeaderText As String
        Public Property DataType As Type
        Public Property AutoPostBackOnFilter As Boolean
        Public Property CurrentFilterFunction As GridKnownFunction
        Public Property FilterControlWidth As Unit
        Public Property Visible As Boolean = True
        Public Property Display As Boolean = True
        Public Property Reorderable As Boolean = True
        Public Property AllowFiltering As Boolean = True
        Public ReadOnly Property HeaderStyle As New TableItemStyle
        Public ReadOnly Property ItemStyle As New TableItemStyle

        ' Fills the cell of this column in a new row (the row's DataItem is set).
        Friend MustOverride Sub InitCell(cell As TableCell, item As GridDataItem)
    End Class

    Public Class GridEditableColumn
        Inherits GridColumn
        Public Property ConvertEmptyStringToNull As Boolean

        Friend Overrides Sub InitCell(cell As TableCell, item As GridDataItem)
        End Sub
    End Class

    Public Class GridBoundColumn
        Inherits GridEditableColumn
        Public Property DataField As String
        Public Property DataFormatString As String

        Friend Overrides Sub InitCell(cell As TableCell, item As GridDataItem)
            Dim v = RadGrid.EvalSafe(item.DataItem, DataField)
            Dim s = If(IsDBNull(v) OrElse v Is Nothing, "", Format(v))
            cell.Text = If(s = "", "&nbsp;", HttpUtility.HtmlEncode(s))
        End Sub

        Protected Overridable Function Format(v As Object) As String
            Return If(DataFormatString <> "", String.Format(DataFormatString, v), v.ToString())
        End Function
    End Class

    Public Class GridDateTimeColumn
        Inherits GridBoundColumn

        ' Dates (also date text) show as short date and time unless DataFormatString says otherwise.
        Protected Overrides Function Format(v As Object) As String
            Dim d As DateTime
            If TypeOf v Is String AndAlso DateTime.TryParse(CStr(v), d) Then v = d
            Return MyBase.Format(v)
        End Function
    End Class

    Public Class GridTemplateColumn
        Inherits GridColumn
        Public Property ItemTemplate As ITemplate
        Public Property DataField As String

        Friend Overrides Sub InitCell(cell As TableCell, item As GridDataItem)
            If ItemTemplate IsNot Nothing Then ItemTemplate.InstantiateIn(cell)
        End Sub
    End Class

    ' One checkbox per row, posted as <grid UniqueID>$sel = ItemIndex; read back into Selected / SelectedItems.
    Public Class GridClientSelectColumn
        Inherits GridColumn

        Friend Overrides Sub InitCell(cell As TableCell, item As GridDataItem)
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits ObjectModel.Collection(Of GridColumn)

        Public Function FindByUniqueName(uniqueName As String) As GridColumn
            Return Me.FirstOrDefault(Function(c) c.UniqueName = uniqueName)
        End Function
    End Class

    ' ---- items ----

    Public Class GridItem
        Inherits TableRow
        Implements INamingContainer, IDataItemContainer
        Public Property DataItem As Object Implements IDataItemContainer.DataItem
        Public Property DataItemIndex As Integer Implements IDataItemContainer.DataItemIndex
        Public Property ItemIndex As Integer
        Public Property OwnerTableView As GridTableView

        Public ReadOnly Property DisplayIndex As Integer Implements IDataItemContainer.DisplayIndex
            Get
                Return ItemIndex
            End Get
        End Property

        ' A command raised inside the row (Button/LinkButton CommandName) goes on to the grid as ItemCommand.
        Protected Overrides Function OnBubbleEvent(source As Object, e As EventArgs) As Boolean
            Dim c = TryCast(e, CommandEventArgs)
            If c Is Nothing OrElse TypeOf e Is GridCommandEventArgs Then Return False
            RaiseBubbleEvent(Me, New GridCommandEventArgs(Me, source, c))
            Return True
        End Function
    End Class

    Public Class GridDataItem
        Inherits GridItem
        Public Property Selected As Boolean
        Friend KeyValues As New Hashtable

        Public Function GetDataKeyValue(keyName As String) As Object
            Return KeyValues(keyName)
        End Function

        ' The cell of the column with this UniqueName.
        Default Public ReadOnly Property Item(columnUniqueName As String) As TableCell
            Get
                Return Cells(OwnerTableView.Columns.IndexOf(OwnerTableView.GetColumn(columnUniqueName)))
            End Get
        End Property
    End Class

    Public Class GridNeedDataSourceEventArgs
        Inherits EventArgs
    End Class

    Public Class GridItemEventArgs
        Inherits EventArgs
        Public ReadOnly Property Item As GridItem
        Public Sub New(item As GridItem)
            Me.Item = item
        End Sub
    End Class

    Public Class GridCommandEventArgs
        Inherits CommandEventArgs
        Public ReadOnly Property Item As GridItem
        Public ReadOnly Property CommandSource As Object
        Public Sub New(item As GridItem, commandSource As Object, e As CommandEventArgs)
            MyBase.New(e)
            Me.Item = item
            Me.CommandSource = commandSource
        End Sub
    End Class

    Public Delegate Sub GridNeedDataSourceEventHandler(sender As Object, e As GridNeedDataSourceEventArgs)
    Public Delegate Sub GridItemEventHandler(sender As Object, e As GridItemEventArgs)
    Public Delegate Sub GridCommandEventHandler(sender As Object, e As GridCommandEventArgs)

    ' The grid's one sort ("Field ASC" / "Field DESC" / ""), kept in the grid's ViewState.
    Public Class GridSortExpressionCollection
        Private ReadOnly _grid As RadGrid
        Friend Sub New(grid As RadGrid)
            _grid = grid
        End Sub

        Public Sub Clear()
            _grid.SortString = ""
        End Sub

        ' "Field", "Field ASC" or "Field DESC"; replaces the current sort.
        Public Sub AddSortExpression(expression As String)
            expression = expression.Trim()
            Dim u = expression.ToUpperInvariant()
            _grid.SortString = If(u.EndsWith(" ASC") OrElse u.EndsWith(" DESC"), expression, expression & " ASC")
        End Sub

        Public Overrides Function ToString() As String
            Return _grid.SortString
        End Function
    End Class

    Public Class GridTableView
        Private ReadOnly _grid As RadGrid
        Friend Sub New(grid As RadGrid)
            _grid = grid
        End Sub
        Public Property DataKeyNames As String() = {}
        Public Property ClientDataKeyNames As String() = {}
        Public Property AllowFilteringByColumn As Boolean
        Public ReadOnly Property PagerStyle As New GridPagerStyle
        Public ReadOnly Property Columns As New GridColumnCollection
        ' Rows of the current page, and their DataKeyNames values by ItemIndex.
        Public ReadOnly Property Items As New List(Of GridDataItem)
        Public ReadOnly Property DataKeyValues As New List(Of Hashtable)

        Public ReadOnly Property SortExpressions As GridSortExpressionCollection
            Get
                Return New GridSortExpressionCollection(_grid)
            End Get
        End Property

        ' Nothing when no column has this UniqueName.
        Public Function GetColumn(uniqueName As String) As GridColumn
            Return Columns.FindByUniqueName(uniqueName)
        End Function
    End Class

    ' ---- the grid ----

    Public Class RadGrid
        Inherits WebControl
        Implements INamingContainer, IPostBackEventHandler
        Private _bound, _selectionRead As Boolean
        Private _pageCount As Integer = 1
        Public ReadOnly Property MasterTableView As GridTableView
        Public ReadOnly Property GroupingSettings As New GridGroupingSettings
        Public ReadOnly Property ClientSettings As New GridClientSettings
        Public ReadOnly Property FilterMenu As New GridFilterMenu
        ''' <summary>
        ''' Skin only forms the "RadGrid_" class name here; unlike the real RadGrid, no skin
        ''' stylesheet is registered, so the look depends on styles the page supplies itself.
        ''' </summary>
        Public Property Skin As String
        Public Property AllowPaging As Boolean
        Public Property AllowSorting As Boolean
        ''' <summary>
        ''' This stub never reads AutoGenerateColumns, and it defaults to False. The real RadGrid
        ''' defaults it to True and makes one column per data field, so here only columns added to
        ''' MasterTableView.Columns are shown.
        ''' </summary>
        Public Property AutoGenerateColumns As Boolean
        Public Property ShowStatusBar As Boolean
        Public Property EnableLinqExpressions As Boolean
        ''' <summary>
        ''' AllowMultiRowSelection is not read, so the row checkboxes can tick any number of rows;
        ''' the real RadGrid keeps only one row selected when it is False.
        ''' </summary>
        Public Property AllowMultiRowSelection As Boolean
        ''' <summary>
        ''' This stub reads neither AllowFilteringByColumn nor the columns' filter settings,
        ''' FilterMenu or GroupingSettings, and renders no filter row, while the real RadGrid draws
        ''' one with a filter box per column.
        ''' </summary>
        Public Property AllowFilteringByColumn As Boolean
        ' DataTable, DataView or any IEnumerable; set it in NeedDataSource.
        Public Property DataSource As Object
        Public Event NeedDataSource As GridNeedDataSourceEventHandler
        Public Event ItemDataBound As GridItemEventHandler
        Public Event ItemCommand As GridCommandEventHandler

        Public Sub New()
            MasterTableView = New GridTableView(Me)
            ClientIDMode = ClientIDMode.AutoID
        End Sub

        ' Rows per page (default 10; 0 = all rows). Kept in ViewState; a change rebinds before render.
        Public Property PageSize As Integer
            Get
                Return CInt(If(ViewState("PageSize"), 10))
            End Get
            Set(value As Integer)
                SetState("PageSize", PageSize, value)
            End Set
        End Property

        Public Property CurrentPageIndex As Integer
            Get
                Return CInt(If(ViewState("PageIndex"), 0))
            End Get
            Set(value As Integer)
                SetState("PageIndex", CurrentPageIndex, value)
            End Set
        End Property

        Public ReadOnly Property PageCount As Integer
            Get
                Return _pageCount
            End Get
        End Property

        Friend Property SortString As String
            Get
                Return If(CStr(ViewState("Sort")), "")
            End Get
            Set(value As String)
                SetState("Sort", SortString, value)
            End Set
        End Property

        Private Sub SetState(key As String, old As Object, value As Object)
            If Not Equals(old, value) Then _bound = False
            ViewState(key) = value
        End Sub

        ' Rows of the current page whose select checkbox was posted checked (or Selected set in code).
        Public ReadOnly Property SelectedItems As List(Of GridDataItem)
            Get
                Return MasterTableView.Items.Where(Function(i) i.Selected).ToList()
            End Get
        End Property

        ' Raises NeedDataSource and rebuilds the rows now.
        Public Sub Rebind()
            DataSource = Nothing
            RaiseEvent NeedDataSource(Me, New GridNeedDataSourceEventArgs)
            BuildRows()
        End Sub

        ' Builds the rows from DataSource (raising NeedDataSource first when it is not set).
        Public Overrides Sub DataBind()
            If DataSource Is Nothing Then RaiseEvent NeedDataSource(Me, New GridNeedDataSourceEventArgs)
            BuildRows()
        End Sub

        ' Rows are rebuilt on every request before postback events, so buttons and menus in them get their events.
        Protected Overrides Sub OnLoad(e As EventArgs)
            MyBase.OnLoad(e)
            If Not _bound Then Rebind()
        End Sub

        Protected Overrides Sub OnPreRender(e As EventArgs)
            If Not _bound Then Rebind()
            MyBase.OnPreRender(e)
            Shim.Register(Page)
        End Sub

        Friend Shared Function EvalSafe(item As Object, field As String) As Object
            If String.IsNullOrEmpty(field) OrElse item Is Nothing Then Return Nothing
            Try
                Return DataBinder.Eval(item, field)
            Catch ex As HttpException
                Return Nothing
            End Try
        End Function

        Private Sub BuildRows()
            _bound = True
            Controls.Clear()
            Dim tv = MasterTableView
            tv.Items.Clear()
            tv.DataKeyValues.Clear()
            Dim ds = If(TryCast(DataSource, DataTable)?.DefaultView, DataSource)
            Dim rows = If(TryCast(ds, IEnumerable)?.Cast(Of Object)().ToList(), New List(Of Object))
            Dim sort = SortString
            If sort <> "" Then
                Dim desc = sort.EndsWith(" DESC", StringComparison.OrdinalIgnoreCase)
                Dim field = sort.Substring(0, sort.LastIndexOf(" "c))
                rows = If(desc, rows.OrderByDescending(Function(r) EvalSafe(r, field), New ValueComparer),
                                rows.OrderBy(Function(r) EvalSafe(r, field), New ValueComparer)).ToList()
            End If
            Dim size = If(AllowPaging, PageSize, 0)
            _pageCount = If(size > 0, Math.Max(1, (rows.Count + size - 1) \ size), 1)
            ViewState("PageIndex") = Math.Max(0, Math.Min(CurrentPageIndex, _pageCount - 1))
            Dim first = If(size > 0, CurrentPageIndex * size, 0)
            Dim last = If(size > 0, Math.Min(rows.Count, first + size), rows.Count) - 1
            Dim checkedRows As String() = {}
            If Not _selectionRead AndAlso Page IsNot Nothing AndAlso Page.IsPostBack Then
                checkedRows = If(Page.Request.Form.GetValues(UniqueID & "$sel"), checkedRows)
            End If
            _selectionRead = True
            For i = first To last
                Dim it As New GridDataItem With {.ID = "i" & (i - first), .EnableViewState = False, .DataItem = rows(i),
                    .DataItemIndex = i, .ItemIndex = i - first, .OwnerTableView = tv}
                it.Selected = checkedRows.Contains(it.ItemIndex.ToString())
                For Each k In tv.DataKeyNames
                    it.KeyValues(k) = EvalSafe(rows(i), k)
                Next
                For Each col In tv.Columns
                    Dim cell As New TableCell
                    it.Cells.Add(cell)
                    col.InitCell(cell, it)
                Next
                Controls.Add(it)
                it.DataBind()
                tv.Items.Add(it)
                tv.DataKeyValues.Add(it.KeyValues)
                RaiseEvent ItemDataBound(Me, New GridItemEventArgs(it))
            Next
        End Sub

        Private Class ValueComparer
            Implements IComparer(Of Object)
            Public Function Compare(a As Object, b As Object) As Integer Implements IComparer(Of Object).Compare
                Dim na = a Is Nothing OrElse IsDBNull(a), nb = b Is Nothing OrElse IsDBNull(b)
                If na OrElse nb Then Return If(na, If(nb, 0, -1), 1)
                Try
                    Return Comparer.Default.Compare(a, b)
                Catch ex As ArgumentException
                    Return String.Compare(a.ToString(), b.ToString(), StringComparison.CurrentCultureIgnoreCase)
                End Try
            End Function
        End Class

        ' "Sort$<column UniqueName>" toggles ASC/DESC on that column; "Page$Next" / "Page$Prev" turn the page.
        Public Sub RaisePostBackEvent(eventArgument As String) Implements IPostBackEventHandler.RaisePostBackEvent
            If eventArgument.StartsWith("Sort$") Then
                Dim col = MasterTableView.GetColumn(eventArgument.Substring(5))
                If col Is Nothing OrElse String.IsNullOrEmpty(col.SortExpression) Then Return
                ' Clicking a header here only flips the column between ASC and DESC; the real
                ' RadGrid, whose natural sort is on by default, goes from ASC to DESC and then
                ' back to unsorted.
                SortString = col.SortExpression & If(SortString = col.SortExpression & " ASC", " DESC", " ASC")
            ElseIf eventArgument = "Page$Next" Then
                CurrentPageIndex += 1
            ElseIf eventArgument = "Page$Prev" Then
                CurrentPageIndex = Math.Max(0, CurrentPageIndex - 1)
            End If
            Rebind()
        End Sub

        Protected Overrides Function OnBubbleEvent(source As Object, e As EventArgs) As Boolean
            Dim g = TryCast(e, GridCommandEventArgs)
            If g Is Nothing Then Return False
            RaiseEvent ItemCommand(Me, g)
            Return True
        End Function

        Protected Overrides ReadOnly Property TagKey As HtmlTextWriterTag
            Get
                Return HtmlTextWriterTag.Div
            End Get
        End Property

        Protected Overrides Sub AddAttributesToRender(w As HtmlTextWriter)
            If CssClass = "" Then w.AddAttribute("class", "RadGrid RadGrid_" & Skin)
            MyBase.AddAttributesToRender(w)
        End Sub

        Protected Overrides Sub RenderContents(w As HtmlTextWriter)
            Dim cols = MasterTableView.Columns
            Dim shown = cols.Where(Function(c) c.Visible).Count()
            Dim selName = Attr(UniqueID & "$sel")
            w.Write("<table class=""rgMasterTable"" style=""width:100%;border-collapse:collapse""><thead><tr>")
            For Each col In cols
                If Not col.Visible Then Continue For
                col.HeaderStyle.AddAttributesToRender(w, Me)
                If Not col.Display Then w.AddStyleAttribute("display", "none")
                w.AddAttribute("scope", "col")
                If col.HeaderStyle.CssClass = "" Then w.AddAttribute("class", "rgHeader")
                w.RenderBeginTag(HtmlTextWriterTag.Th)
                If TypeOf col Is GridClientSelectColumn Then
                    w.Write("<input type=""checkbox"" onclick=""var c=this.checked;[].forEach.call(document.getElementsByName('" & selName & "'),function(x){x.checked=c})"" />")
                ElseIf AllowSorting AndAlso Not String.IsNullOrEmpty(col.SortExpression) Then
                    Dim arrow = If(SortString = col.SortExpression & " ASC", " &#9650;", If(SortString = col.SortExpression & " DESC", " &#9660;", ""))
                    w.Write("<a href=""" & Attr(PostBackHref(Me, "Sort$" & col.UniqueName)) & """>" & col.HeaderText & "</a>" & arrow)
                Else
                    w.Write(col.HeaderText)
                End If
                w.RenderEndTag()
            Next
            w.Write("</tr></thead><tbody>")
            For Each it In MasterTableView.Items
                w.Write("<tr class=""" & If(it.ItemIndex Mod 2 = 0, "rgRow", "rgAltRow") & If(it.Selected, " rgSelectedRow", "") & """>")
                For j = 0 To cols.Count - 1
                    If Not cols(j).Visible Then Continue For
                    Dim cell = it.Cells(j)
                    cell.ApplyStyle(cols(j).ItemStyle)
                    If Not cols(j).Display Then cell.Style("display") = "none"
                    If TypeOf cols(j) Is GridClientSelectColumn Then
                        cell.Text = "<input type=""checkbox"" name=""" & selName & """ value=""" & it.ItemIndex & """" & If(it.Selected, " checked=""checked""", "") & " />"
                    End If
                    cell.RenderControl(w)
                Next
                w.Write("</tr>")
            Next
            If MasterTableView.Items.Count = 0 Then w.Write("<tr class=""rgNoRecords""><td colspan=""" & shown & """>No records to display.</td></tr>")
            w.Write("</tbody>")
            If AllowPaging AndAlso _pageCount > 1 Then
                w.Write("<tfoot><tr class=""rgPager""><td colspan=""" & shown & """>")
                If CurrentPageIndex > 0 Then w.Write("<a href=""" & Attr(PostBackHref(Me, "Page$Prev")) & """ class=""rgPagePrev"">&lt; Prev</a> ")
                w.Write("<span class=""rgInfoPart"">Page " & (CurrentPageIndex + 1) & " of " & _pageCount & "</span>")
                If CurrentPageIndex < _pageCount - 1 Then w.Write(" <a href=""" & Attr(PostBackHref(Me, "Page$Next")) & """ class=""rgPageNext"">Next &gt;</a>")
                w.Write("</td></tr></tfoot>")
            End If
            w.Write("</table>")
        End Sub
    End Class
End Namespace
