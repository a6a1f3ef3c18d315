Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Returns the line break and indentation that ends the Description item template.
    ''' TemplateControl is set to the page because the literal lives inside a template that is built
    ''' again for each grid row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control647() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ctrl.TemplateControl = Me

        ' Registers the literal through __PageInspector_SetTraceData. The array has the same
        ' five-element shape (control, Nothing, two numbers, flag) as the other builders, so keep
        ' that shape if the literal text changes.
        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 157299, 46, True})

        Return ctrl
    End Function

    ''' <summary>
    ''' This is the BuildTemplateMethod behind the Description column's ItemTemplate. Each time the
    ''' grid instantiates the template for a row, it fills the supplied container with these
    ''' children. The call order is the render order: the bound description div, the View Password
    ''' link, whitespace, the separator span, whitespace, the View History link, then trailing
    ''' whitespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control637(ByVal __ctrl As Global.System.Web.UI.Control)

        ' The cast is needed because AddParsedSubObject is reached through IParserAccessor. Each
        ' call appends one child to the container's Controls collection, in call order.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        ' Each builder creates a new control on every call, so every row gets its own set of
        ' children. None of these instances may be cached or shared between rows.
        __parser.AddParsedSubObject(__BuildControl__control638())
        __parser.AddParsedSubObject(__BuildControl__control639())
        __parser.AddParsedSubObject(__BuildControl__control641())
        __parser.AddParsedSubObject(__BuildControl__control642())
        __parser.AddParsedSubObject(__BuildControl__control644())
        __parser.AddParsedSubObject(__BuildControl__control645())
        ' Adding the closing literal last keeps the whitespace after the View History link.
        ' Reordering these calls reorders the rendered cell content.
        __parser.AddParsedSubObject(__BuildControl__control647())
    End Sub

    ''' <summary>
    ''' Receives the Description column's live ItemStyle and sets nothing on it. The style therefore
    ''' keeps whatever the grid and its skin supply.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control648(ByVal __ctrl As Global.System.Web.UI.WebControls.TableItemStyle)

    End Sub

    ''' <summary>
    ''' Builds the third grid column, a template column headed Description. Its cells render the
    ''' description text plus two per-row links. DataField, SortExpression and DataType tie the
    ''' column to the "Description" field, treated as a string, so sorting on this column orders
    ''' rows by that field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control636() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()

        ' CompiledBindableTemplateBuilder wraps __BuildControl__control637 so the grid can build
        ' the template once per data item. The second argument is Nothing, so no extract-values
        ' method is supplied and no values are read back out of the template.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control637), Nothing)
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        __ctrl.DataType = GetType(String)
        ' The ItemStyle object owned by the column is passed by reference, so any setting made in
        ' the helper changes the column directly.
        __BuildControl__control648(__ctrl.ItemStyle)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the master table's column collection. The Add order fixes left-to-right order: Date
    ''' (__BuildControl__control631), Activity (__BuildControl__control632), then Description.
    ''' Because AutoGenerateColumns is False on the grid, these three are the only columns shown.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control630(ByVal __ctrl As Global.Telerik.Web.UI.GridColumnCollection)

        __ctrl.Add(__BuildControl__control631())
        __ctrl.Add(__BuildControl__control632())
        __ctrl.Add(__BuildControl__control636())
    End Sub

    ''' <summary>
    ''' Configures the grid's master table. "AuditDate" is the only data key, both on the server
    ''' (DataKeyNames) and in client row objects (ClientDataKeyNames). A row is therefore identified
    ''' by its audit timestamp, and two rows with an equal AuditDate carry the same key value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control629(ByVal __ctrl As Global.Telerik.Web.UI.GridTableView)

        __ctrl.DataKeyNames = New String() {"AuditDate"}
        __ctrl.ClientDataKeyNames = New String() {"AuditDate"}
        ' No filter row is rendered for this table.
        __ctrl.AllowFilteringByColumn = False
        ' NextPrev mode shows only previous and next buttons, with no page numbers. With the
        ' grid's PageSize of 10, for example, 25 rows give three pages of 10, 10 and 5 rows.
        __ctrl.PagerStyle.Mode = Global.Telerik.Web.UI.GridPagerMode.NextPrev

        ' The columns are added after the table-level settings; the helper fills the Columns
        ' collection the table already owns.
        __BuildControl__control630(__ctrl.Columns)

    End Sub

    ''' <summary>
    ''' With CaseSensitive False, the grid's filter comparisons ignore letter case. For example, a
    ''' Contains filter of "login" matches "Login" as well.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control649(ByVal __ctrl As Global.Telerik.Web.UI.GridGroupingSettings)

        __ctrl.CaseSensitive = False
    End Sub

    ''' <summary>
    ''' Rows cannot be selected by clicking. The only per-row interaction in this grid is through
    ''' the two template links.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control651(ByVal __ctrl As Global.Telerik.Web.UI.GridSelecting)

        __ctrl.AllowRowSelect = False
    End Sub

    ''' <summary>
    ''' Columns can be resized by dragging and fitted to content, but rows cannot be resized. The
    ''' grid's overall width stays fixed while a column changes, cell content is not clipped, and
    ''' the new width applies when the drag ends rather than during it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control652(ByVal __ctrl As Global.Telerik.Web.UI.GridResizing)

        __ctrl.AllowResizeToFit = True
        __ctrl.AllowColumnResize = True
        __ctrl.AllowRowResize = False
        __ctrl.ResizeGridOnColumnResize = False
        __ctrl.ClipCellContentOnResize = False
        __ctrl.EnableRealTimeResize = False

    End Sub

    ''' <summary>
    ''' Columns can be dragged to a new position. ReorderColumnsOnClient False sends the reorder to
    ''' the server rather than applying it only in the browser. The Reorder method moves the dragged
    ''' column into the drop position and shifts the others, instead of swapping the two columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control650(ByVal __ctrl As Global.Telerik.Web.UI.GridClientSettings)

        __ctrl.AllowColumnsReorder = True
        __ctrl.ReorderColumnsOnClient = False
        __ctrl.ColumnsReorderMethod = Global.Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder
        __ctrl.EnableRowHoverStyle = True
        ' Selecting and Resizing are sub-objects owned by the client settings. The helpers change
        ' them in place and return nothing.
        __BuildControl__control651(__ctrl.Selecting)
        __BuildControl__control652(__ctrl.Resizing)
    End Sub

    ''' <summary>
    ''' Creates the recent-activity grid. It is stored in the RadGrid2 field before it is
    ''' configured, so page code can reach it by that field. The steps apply the skin, set paging
    ''' and sorting, then configure the master table, grouping and client settings in turn, each
    ''' through a helper that changes a sub-object the grid already owns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRadGrid2() As Global.Telerik.Web.UI.RadGrid
        Dim __ctrl As Global.Telerik.Web.UI.RadGrid
        __ctrl = New Global.Telerik.Web.UI.RadGrid()
        Me.RadGrid2 = __ctrl

        ' ApplyStyleSheetSkin runs before the explicit settings below, so those assignments win
        ' over any stylesheet-theme skin values for the same properties.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RadGrid2"
        __ctrl.AllowPaging = True
        __ctrl.AllowSorting = True
        __ctrl.Skin = "Metro"
        __ctrl.AutoGenerateColumns = False
        ' The first page size of 10 matches the "Reset to 10 Records" option in
        ' GridActionsComboBox3.
        __ctrl.PageSize = 10
        ' Turned off, so the grid does not build LINQ expressions for its sorting, paging and
        ' filtering over the bound data.
        __ctrl.EnableLinqExpressions = False
        __ctrl.ShowStatusBar = True

        __BuildControl__control629(__ctrl.MasterTableView)
        __BuildControl__control649(__ctrl.GroupingSettings)
        __BuildControl__control650(__ctrl.ClientSettings)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 154497, 3733, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Opens a div with an 8px top margin around the grid action links. That div is closed by
    ''' __BuildControl__control667, so the two literals must stay paired around
    ''' __BuildControlGridActions3.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control653() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <div style=""margin-top: 8px;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                           ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 158230, 85, True})

        Return ctrl
    End Function

    ''' <summary>
    ''' Line break and indentation that starts the GridActions3 div content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control654() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 158377, 34, True})

        Return ctrl
    End Function

    ''' <summary>
    ''' The visible link text of RefreshAuditingButton.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control655() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("Refresh Grid")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 158543, 12, True})

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Refresh Grid link. The OnClientClick script RefreshGrid() runs in the browser
    ''' before the link's postback. Because the script text does not return false, the postback
    ''' still follows. CausesValidation False lets the click post back even when page validators
    ''' would fail.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRefreshAuditingButton() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        Me.RefreshAuditingButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RefreshAuditingButton"
        __ctrl.CssClass = "stLink"
        __ctrl.CausesValidation = False
        __ctrl.OnClientClick = "RefreshGrid();"
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control655())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 158411, 161, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Separator "&amp;nbsp;|&amp;nbsp;" followed by whitespace, placed between the Refresh Grid
    ''' link and the actions combo box.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control656() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("&nbsp;|&nbsp;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 158572, 47, True})

        Return ctrl
    End Function

    ''' <summary>
    ''' The first combo item is a prompt shown in italics. It sets no Value, unlike the other seven
    ''' items, so it can be told apart from the real actions.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control658() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Grid Layout Actions..."
        __ctrl.Font.Italic = True
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 158872, 76, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' The "Save" value identifies this action to whoever reads the combo's selected value.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control659() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Save Grid Layout"
        __ctrl.Value = "Save"
        __ctrl.ImageUrl = "/images/black-save-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 158990, 101, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Each Reset item carries its record count as text in Value, for example "10" here and "20" to
    ''' "50" in the next three items.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control660() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 10 Records"
        __ctrl.Value = "10"
        __ctrl.ImageUrl = "/images/black-bars-10-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159133, 105, False})

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control661() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 20 Records"
        __ctrl.Value = "20"
        __ctrl.ImageUrl = "/images/black-bars-20-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159280, 105, False})

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control662() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 30 Records"
        __ctrl.Value = "30"
        __ctrl.ImageUrl = "/images/black-bars-30-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159427, 105, False})

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control663() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 40 Records"
        __ctrl.Value = "40"
        __ctrl.ImageUrl = "/images/black-bars-40-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159574, 105, False})

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control664() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to 50 Records"
        __ctrl.Value = "50"
        __ctrl.ImageUrl = "/images/black-bars-50-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159721, 105, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' This item's Value is "0", while its text reads All Records. It is the only Reset item whose
    ''' Value is not the number in its label.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control665() As Global.Telerik.Web.UI.RadComboBoxItem
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBoxItem
        __ctrl = New Global.Telerik.Web.UI.RadComboBoxItem()

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.Text = "Reset to All Records"
        __ctrl.Value = "0"
        __ctrl.ImageUrl = "/images/black-bars-all-16.png"
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 159868, 106, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the actions combo with eight items. The Add order is the dropdown order, with the
    ''' prompt first, then Save, then the Reset options 10, 20, 30, 40, 50 and All.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control657(ByVal __ctrl As Global.Telerik.Web.UI.RadComboBoxItemCollection)

        __ctrl.Add(__BuildControl__control658())
        __ctrl.Add(__BuildControl__control659())
        __ctrl.Add(__BuildControl__control660())
        __ctrl.Add(__BuildControl__control661())
        __ctrl.Add(__BuildControl__control662())
        __ctrl.Add(__BuildControl__control663())
        __ctrl.Add(__BuildControl__control664())
        __ctrl.Add(__BuildControl__control665())
    End Sub

    ''' <summary>
    ''' Builds the grid-actions combo and stores it in GridActionsComboBox3. AutoPostBack True posts
    ''' the page back when the selection changes. The client handler GridActionsIndexChanging runs
    ''' on the changing event before the change is applied. If it cancels the change, neither the
    ''' new selection nor the postback happens.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGridActionsComboBox3() As Global.Telerik.Web.UI.RadComboBox
        Dim __ctrl As Global.Telerik.Web.UI.RadComboBox
        __ctrl = New Global.Telerik.Web.UI.RadComboBox()
        Me.GridActionsComboBox3 = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "GridActionsComboBox3"
        __ctrl.Skin = "Metro"
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(160.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.OnClientSelectedIndexChanging = "GridActionsIndexChanging"
        __ctrl.AutoPostBack = True

        __BuildControl__control657(__ctrl.Items)
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 158619, 1457, False})

        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control666() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 160076, 30, True})

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the GridActions3 div. Its inline display keeps the Refresh Grid link, the separator
    ''' and the combo box on one line. Children, in order: whitespace, the Refresh link, the
    ''' separator, the combo and trailing whitespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlGridActions3() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        Me.GridActions3 = __ctrl

        __ctrl.ID = "GridActions3"
        ' The style is set through IAttributeAccessor, so it renders as a literal style attribute
        ' on the div.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control654())
        __parser.AddParsedSubObject(__BuildControlRefreshAuditingButton())
        __parser.AddParsedSubObject(__BuildControl__control656())
        __parser.AddParsedSubObject(__BuildControlGridActionsComboBox3())
        __parser.AddParsedSubObject(__BuildControl__control666())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 158315, 1797, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the margin div opened by __BuildControl__control653.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control667() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 160112, 58, True})

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the Recent Activity panel, a RadAjaxPanel. Postbacks from controls inside it, such as
    ''' grid paging, the Refresh link or the combo's AutoPostBack, are sent as AJAX requests that
    ''' refresh this panel's content. Children, in order: title div with icon, caption, info button
    ''' and Clear Filter link; the grid; then the actions div.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlRecentActivityPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.RecentActivityPanel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "RecentActivityPanel"

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        ' __BuildControl__control624 opens the title div and __BuildControl__control628 closes it.
        ' Everything between them forms the title line.
        __parser.AddParsedSubObject(__BuildControl__control624())
        __parser.AddParsedSubObject(__BuildControlRecentyActivityImage())
        __parser.AddParsedSubObject(__BuildControl__control625())
        __parser.AddParsedSubObject(__BuildControlImageButton1())
        __parser.AddParsedSubObject(__BuildControl__control626())
        __parser.AddParsedSubObject(__BuildControlClearFilterButton())
        __parser.AddParsedSubObject(__BuildControl__control628())
        __parser.AddParsedSubObject(__BuildControlRadGrid2())
        __parser.AddParsedSubObject(__BuildControl__control653())
        __parser.AddParsedSubObject(__BuildControlGridActions3())
        __parser.AddParsedSubObject(__BuildControl__control667())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 153711, 6482, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the grid column cell and adds a 5px spacer cell. It then opens the chart column cell,
    ''' which takes the remaining width, making the row three cells: grid, spacer, chart.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control668() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <!-- End of Recent Activity Grid -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <!-- End of Grid Column -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <!-" & _
                "- Beginning of Spacer Column -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        <img src=""/images/spacer.gif"" alt="""" style=""width: 5px;"" />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <!-- E" & _
                "nd of Spacer Column -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <!-- Beginning of Chart Column -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <td style=""vertical-align: top; text-align: center; width: 100%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 160193, 578, True})

        Return ctrl
    End Function

    ''' <summary>
    ''' Static chart markup with two wrappers. Each wrapper holds a 400px-high target div
    ''' (password-strength-chart, top-activity-chart) and a fallback block reading "No data to
    ''' display", hidden with display:none. Only one of the pair is meant to be visible, and their
    ''' id values are the hooks for finding them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control669() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <h3 style=""padding-top: 11px;""></h3>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <div class=""chart-wrapper"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <div id=""password-s" & _
                "trength-chart"" style=""height: 400px;""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <div id=""blank-strength-chart"" style=""display: none;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <h3 class=""home1"" style=""padding-top: 14px; font-size: 18px;"">Password Strength Summary</h3>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                       " & _
                "             <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    No data to display" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </div" & _
                ">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <div class=""chart-wrapper"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <div id=""top-activity-chart"" style=""height: 400px;""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <div id=""blank-activ" & _
                "ity-chart"" style=""display: none;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <h3 class=""home"" style=""padding-top: 14px; font-size: 18px;"">Most Active Users (past 30 days)</h3>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    No data to display" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "          " & _
                "                          <br /><br /><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 160877, 1335, True})

        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the chart panel, a RadAjaxPanel 350px wide. EnableViewState False means its content
    ''' is rebuilt from this markup on each request rather than restored from view state.
    ''' "Scrolling" is passed as a raw attribute through IAttributeAccessor, not as a typed
    ''' property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlChartPanel() As Global.Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As Global.Telerik.Web.UI.RadAjaxPanel
        __ctrl = New Global.Telerik.Web.UI.RadAjaxPanel()
        Me.ChartPanel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "ChartPanel"
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Scrolling", "None")
        __ctrl.EnableViewState = False
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(350.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)

        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(__BuildControl__control669())
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 160771, 1464, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Closes the chart cell, the table row, the table and two enclosing divs. This must match the
    ''' tags opened earlier in the page markup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control670() As Global.System.Web.UI.LiteralControl
        Dim ctrl As Global.System.Web.UI.LiteralControl
        ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    <!-- End of Chart Column -->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </table>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        ")

        Me.__PageInspector_SetTraceData(New Object() {ctrl, Nothing, 162235, 190, True})

        Return ctrl
    End Function

End Class
End Namespace
