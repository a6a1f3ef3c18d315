Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Builds the "Managed" column, a template column bound to the Boolean PasswordResetEnabled
    ''' field. Its cells are drawn by the item template rather than as plain bound text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control550() As Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn

        ' Each row's cell content comes from __BuildControl__control551, which runs once per data
        ' item. Passing Nothing as the second argument supplies no extraction method, so the
        ' template gives no two-way binding values back to the grid.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control551), Nothing)

        __ctrl.DataField = "PasswordResetEnabled"

        __ctrl.UniqueName = "PasswordResetEnabled"

        __ctrl.SortExpression = "PasswordResetEnabled"

        __ctrl.HeaderText = "Managed"

        ' Declaring the type as Boolean lets sorting compare true/false values rather than the
        ' strings "True"/"False".
        __ctrl.DataType = GetType(System.Boolean)

        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        ' Only the header width is fixed at 50 pixels. Body cells follow the header because they
        ' share the column.
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(50.0R, System.Web.UI.WebControls.UnitType.Pixel)

        ' Reorderable False keeps this column in place even though the grid's client settings
        ' allow column reordering.
        __ctrl.Reorderable = False

        __ctrl.AllowFiltering = False

        ' This runs after the centre alignment above, so any value __BuildControl__control565
        ' assigns to the same ItemStyle properties replaces it.
        Me.__BuildControl__control565(__ctrl.ItemStyle)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Expiry Date" column, which is bound to ExpiryDate and typed as DateTime. The
    ''' DateTime type means sorting follows date order, not text order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control566() As Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As New Telerik.Web.UI.GridDateTimeColumn

        __ctrl.DataField = "ExpiryDate"

        __ctrl.HeaderText = "Expiry Date"

        __ctrl.SortExpression = "ExpiryDate"

        __ctrl.UniqueName = "ExpiryDate"

        __ctrl.DataType = GetType(System.DateTime)

        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140.0R, System.Web.UI.WebControls.UnitType.Pixel)

        ' The filter box is 110 pixels wide inside a 140-pixel column, which leaves 30 pixels of
        ' the cell for the filter menu button beside it.
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110.0R, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Reorderable = False

        ' With AutoPostBackOnFilter, typing in the filter box and leaving it or pressing Enter
        ' posts back at once. The user does not have to pick a function from the filter menu
        ' first.
        __ctrl.AutoPostBackOnFilter = True

        ' Because the preset function is Contains, an auto-posted filter matches rows whose date
        ' text contains the typed value. It does not test for date equality.
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the master table's column collection with 68 columns in a fixed sequence. Add order is
    ''' display order, so "Managed" and "Expiry Date" are the last two columns. Moving or inserting
    ''' a call here changes the column layout that users see before any reordering.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control205(ByVal __ctrl As Telerik.Web.UI.GridColumnCollection)

        __ctrl.Add(Me.__BuildControl__control206())

        __ctrl.Add(Me.__BuildControl__control231())

        __ctrl.Add(Me.__BuildControl__control235())

        __ctrl.Add(Me.__BuildControl__control236())

        __ctrl.Add(Me.__BuildControl__control254())

        __ctrl.Add(Me.__BuildControl__control259())

        __ctrl.Add(Me.__BuildControl__control268())

        __ctrl.Add(Me.__BuildControl__control271())

        __ctrl.Add(Me.__BuildControl__control274())

        __ctrl.Add(Me.__BuildControl__control280())

        __ctrl.Add(Me.__BuildControl__control287())

        __ctrl.Add(Me.__BuildControl__control290())

        __ctrl.Add(Me.__BuildControl__control291())

        __ctrl.Add(Me.__BuildControl__control294())

        __ctrl.Add(Me.__BuildControl__control300())

        __ctrl.Add(Me.__BuildControl__control307())

        __ctrl.Add(Me.__BuildControl__control310())

        __ctrl.Add(Me.__BuildControl__control311())

        __ctrl.Add(Me.__BuildControl__control314())

        __ctrl.Add(Me.__BuildControl__control320())

        __ctrl.Add(Me.__BuildControl__control327())

        __ctrl.Add(Me.__BuildControl__control330())

        __ctrl.Add(Me.__BuildControl__control331())

        __ctrl.Add(Me.__BuildControl__control334())

        __ctrl.Add(Me.__BuildControl__control340())

        __ctrl.Add(Me.__BuildControl__control347())

        __ctrl.Add(Me.__BuildControl__control350())

        __ctrl.Add(Me.__BuildControl__control351())

        __ctrl.Add(Me.__BuildControl__control354())

        __ctrl.Add(Me.__BuildControl__control360())

        __ctrl.Add(Me.__BuildControl__control367())

        __ctrl.Add(Me.__BuildControl__control370())

        __ctrl.Add(Me.__BuildControl__control371())

        __ctrl.Add(Me.__BuildControl__control374())

        __ctrl.Add(Me.__BuildControl__control380())

        __ctrl.Add(Me.__BuildControl__control387())

        __ctrl.Add(Me.__BuildControl__control390())

        __ctrl.Add(Me.__BuildControl__control391())

        __ctrl.Add(Me.__BuildControl__control394())

        __ctrl.Add(Me.__BuildControl__control400())

        __ctrl.Add(Me.__BuildControl__control407())

        __ctrl.Add(Me.__BuildControl__control410())

        __ctrl.Add(Me.__BuildControl__control411())

        __ctrl.Add(Me.__BuildControl__control414())

        __ctrl.Add(Me.__BuildControl__control420())

        __ctrl.Add(Me.__BuildControl__control427())

        __ctrl.Add(Me.__BuildControl__control430())

        __ctrl.Add(Me.__BuildControl__control431())

        __ctrl.Add(Me.__BuildControl__control434())

        __ctrl.Add(Me.__BuildControl__control440())

        __ctrl.Add(Me.__BuildControl__control447())

        __ctrl.Add(Me.__BuildControl__control450())

        __ctrl.Add(Me.__BuildControl__control451())

        __ctrl.Add(Me.__BuildControl__control454())

        __ctrl.Add(Me.__BuildControl__control460())

        __ctrl.Add(Me.__BuildControl__control467())

        __ctrl.Add(Me.__BuildControl__control470())

        __ctrl.Add(Me.__BuildControl__control471())

        __ctrl.Add(Me.__BuildControl__control475())

        __ctrl.Add(Me.__BuildControl__control482())

        __ctrl.Add(Me.__BuildControl__control485())

        __ctrl.Add(Me.__BuildControl__control511())

        __ctrl.Add(Me.__BuildControl__control516())

        __ctrl.Add(Me.__BuildControl__control517())

        __ctrl.Add(Me.__BuildControl__control535())

        __ctrl.Add(Me.__BuildControl__control543())

        __ctrl.Add(Me.__BuildControl__control550())

        __ctrl.Add(Me.__BuildControl__control566())

    End Sub

    ''' <summary>
    ''' Configures the grid's master table: its data keys, its pager and then its columns. The keys
    ''' are assigned before the columns are built.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control204(ByVal __ctrl As Telerik.Web.UI.GridTableView)

        ' Each name here must be a column of the bound data source, because the grid reads these
        ' fields from every row to fill DataKeyValues on the server. A misspelled or missing field
        ' makes data binding fail.
        __ctrl.DataKeyNames = New String() {"PasswordID", "Title", "PasswordList", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "Description", "UserName", "PasswordStrength", "PasswordResetEnabled", "TreePath", "ValidationScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "HostID", "QueuedAt", "Unmanaged", "HeartbeatEnabled", "Notes", "SiteID"}

        ' This list matches DataKeyNames except that it leaves out "Notes". As a result, client
        ' script can read every key through getDataKeyValue except Notes, which is only reachable
        ' on the server.
        __ctrl.ClientDataKeyNames = New String() {"PasswordID", "Title", "PasswordList", "Permissions", "FavoritePasswordID", "PasswordACLID", "DocumentID", "LinkID", "Description", "UserName", "PasswordStrength", "PasswordResetEnabled", "TreePath", "ValidationScriptID", "AccountType", "CheckInAt", "RequiresCheckOut", "CheckOutUserID", "CheckOutUserName", "ChangeOnCheckin", "PropagatePermissions", "HostID", "QueuedAt", "Unmanaged", "HeartbeatEnabled", "SiteID"}

        ' NextPrev mode shows only previous and next arrows, with no numbered page links.
        __ctrl.PagerStyle.Mode = Telerik.Web.UI.GridPagerMode.NextPrev

        Me.__BuildControl__control205(__ctrl.Columns)

    End Sub

    ''' <summary>
    ''' Applies the grid's grouping settings. In RadGrid, the CaseSensitive setting here also
    ''' governs filter comparisons, so filtering "abc" matches "ABC".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control567(ByVal __ctrl As Telerik.Web.UI.GridGroupingSettings)

        __ctrl.CaseSensitive = False

    End Sub

    ''' <summary>
    ''' Lets users select rows, but only through the client select column. Clicking elsewhere in a
    ''' row does not select it. Multiple selection is allowed because the grid sets
    ''' AllowMultiRowSelection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control569(ByVal __ctrl As Telerik.Web.UI.GridSelecting)

        __ctrl.AllowRowSelect = True

        __ctrl.UseClientSelectColumnOnly = True

    End Sub

    ''' <summary>
    ''' Users can drag column edges to resize columns and double-click an edge to fit a column to
    ''' its content. Rows cannot be resized.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control570(ByVal __ctrl As Telerik.Web.UI.GridResizing)

        __ctrl.AllowResizeToFit = True

        __ctrl.AllowColumnResize = True

        __ctrl.AllowRowResize = False

        ' With ResizeGridOnColumnResize False, widening one column takes space from its neighbours
        ' instead of growing the whole grid.
        __ctrl.ResizeGridOnColumnResize = False

        __ctrl.ClipCellContentOnResize = False

        ' With EnableRealTimeResize False, columns change width only when the drag ends, not while
        ' the mouse moves.
        __ctrl.EnableRealTimeResize = False

    End Sub

    ''' <summary>
    ''' Collects the grid's client-side behaviour: column reordering, row hover highlighting, and
    ''' the selection and resize rules from the two helpers called at the end.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control568(ByVal __ctrl As Telerik.Web.UI.GridClientSettings)

        __ctrl.AllowColumnsReorder = True

        ' Reordering is allowed but not handled on the client, so each column drag posts back and
        ' the server rebuilds the column order. The two columns marked Reorderable False stay put.
        __ctrl.ReorderColumnsOnClient = False

        ' The Reorder method shifts the columns in between when one column is dropped elsewhere.
        ' It does not swap the two columns.
        __ctrl.ColumnsReorderMethod = Telerik.Web.UI.GridClientSettings.GridColumnsReorderMethod.Reorder

        __ctrl.EnableRowHoverStyle = True

        Me.__BuildControl__control569(__ctrl.Selecting)

        Me.__BuildControl__control570(__ctrl.Resizing)

    End Sub

    ''' <summary>
    ''' Animates the filter menu closing over 200 milliseconds with an OutQuint easing, which moves
    ''' quickly at first and slows toward the end.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control572(ByVal __ctrl As Telerik.Web.UI.AnimationSettings)

        __ctrl.Type = Telerik.Web.UI.AnimationType.OutQuint

        __ctrl.Duration = 200

    End Sub

    ''' <summary>
    ''' Gives the filter menu the same Metro skin as the grid so that its popup matches the grid's
    ''' look.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control571(ByVal __ctrl As Telerik.Web.UI.GridFilterMenu)

        __ctrl.Skin = "Metro"

        __ctrl.EnableTheming = True

        Me.__BuildControl__control572(__ctrl.CollapseAnimation)

    End Sub

    ''' <summary>
    ''' Creates RadGrid1, configures paging, sorting, selection and styling, and then fills its
    ''' sub-objects. The page field is set before any child is built, so code reached from the
    ''' helpers already sees the grid through Me.RadGrid1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlRadGrid1() As Telerik.Web.UI.RadGrid
        Dim __ctrl As New Telerik.Web.UI.RadGrid

        Me.RadGrid1 = __ctrl

        ' The theme skin is applied before any explicit property assignment. That way the values
        ' set below, such as Skin and the paging flags, replace whatever the theme supplied.
        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "RadGrid1"

        __ctrl.AllowPaging = True

        __ctrl.AllowSorting = True

        __ctrl.Skin = "Metro"

        ' Turning off AutoGenerateColumns means only the 68 columns added in
        ' __BuildControl__control205 appear. Fields in the data source with no column, such as
        ' Notes, stay hidden even though they are data keys.
        __ctrl.AutoGenerateColumns = False

        ' This sets AllowColumnResize as a plain attribute through IAttributeAccessor, so it is
        ' rendered as markup and is not a grid property. The resize behaviour the grid actually
        ' uses comes from ClientSettings.Resizing.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("AllowColumnResize", "True")

        __ctrl.ShowStatusBar = True

        ' With LINQ expressions turned off, the grid builds its filter expressions as strings
        ' rather than as LINQ expression trees.
        __ctrl.EnableLinqExpressions = False

        __ctrl.AllowMultiRowSelection = True

        ' The master table is configured before the grouping, client and filter-menu settings, and
        ' the remaining settings do not depend on it. Each helper receives the grid's existing
        ' sub-object and changes it in place.
        Me.__BuildControl__control204(__ctrl.MasterTableView)

        Me.__BuildControl__control567(__ctrl.GroupingSettings)

        Me.__BuildControl__control568(__ctrl.ClientSettings)

        Me.__BuildControl__control571(__ctrl.FilterMenu)

        ' The trace record passes the finished control along with the values exactly as written.
        ' Across this class, the last flag is True for literal text and False for server controls.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56199, 90526, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Supplies the line break and indentation that follow the grid inside the panel.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control573() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = ChrW(13) & ChrW(10) & "                        "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146725, 26, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds PasswordsPanel, an AJAX panel that wraps the grid. Postbacks from the grid inside it,
    ''' such as paging, sorting and column reordering, refresh only this panel instead of the whole
    ''' page.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPasswordsPanel() As Telerik.Web.UI.RadAjaxPanel
        Dim __ctrl As New Telerik.Web.UI.RadAjaxPanel

        Me.PasswordsPanel = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PasswordsPanel"

        ' Children are added through IParserAccessor in markup order: leading whitespace, then the
        ' grid, then trailing whitespace. Changing this order changes where the grid renders
        ' inside the panel.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control203()

        parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Telerik.Web.UI.RadGrid = Me.__BuildControlRadGrid1()

        parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control573()

        parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 56116, 90658, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Holds the whitespace that sits between controls in the page markup so that the rendered HTML
    ''' keeps its layout.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control574() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = ChrW(13) & ChrW(10) & "                        "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146774, 26, True})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control575() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = ChrW(13) & ChrW(10) & "                        "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146882, 26, True})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control576() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = ChrW(13) & ChrW(10) & "                            "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 146991, 30, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Indentation placed before the Add link inside the ModifyActions container.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control577() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = ChrW(13) & ChrW(10) & "                                "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147084, 34, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' The visible text of the Add link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control578() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "Add"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147207, 3, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Add link, assigning the page field first. Clicking it posts back to the server.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlAddButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton

        Me.AddButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "AddButton"

        __ctrl.CssClass = "stLink"

        ' With CausesValidation False, clicking Add posts back without running the page's
        ' validators, so invalid input elsewhere on the page does not block it.
        __ctrl.CausesValidation = False

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control578()

        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147118, 109, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Renders a pipe flanked by non-breaking spaces as the separator after the Add link. The
    ''' entities are emitted as HTML, so the spaces do not collapse.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control579() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "&nbsp;|&nbsp;" & ChrW(13) & ChrW(10) & "                            "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147227, 43, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the ModifyActions div, which holds the Add link and its separator. Because the div is
    ''' a server control with an ID, the page can show or hide the Add action as one unit through
    ''' Me.ModifyActions.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlModifyActions() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.ModifyActions = __ctrl

        __ctrl.ID = "ModifyActions"

        ' The inline display keeps the div in the same line as the neighbouring toolbar links. A
        ' div would otherwise start a new line.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:inline;")

        ' The children follow the markup order: indentation, the Add link, then the separator.
        Dim parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control577()

        parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton = Me.__BuildControlAddButton()

        parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = Me.__BuildControl__control579()

        parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147021, 255, False})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control580() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = ChrW(13) & ChrW(10) & "                            "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147276, 30, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' The visible text of the Documents link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control581() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "Documents"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147401, 9, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Documents link with the same styling as the other toolbar links. It posts back
    ''' without validation.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlDocumentsButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton

        Me.DocumentsButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "DocumentsButton"

        __ctrl.CssClass = "stLink"

        __ctrl.CausesValidation = False

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control581()

        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147306, 121, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Renders the separator placed between the Documents and Permalink links.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control582() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "&nbsp;|&nbsp;" & ChrW(13) & ChrW(10) & "                            "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147427, 43, True})

        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control583() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "Permalink"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147624, 9, True})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Permalink link, which never reaches the server through a normal click.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlPermalinkButton() As System.Web.UI.WebControls.LinkButton
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton

        Me.PermalinkButton = __ctrl

        __ctrl.ApplyStyleSheetSkin(Me)

        __ctrl.ID = "PermalinkButton"

        __ctrl.CssClass = "stLink"

        __ctrl.CausesValidation = False

        ' The client handler runs openPasswordListPermalink and then returns false. That cancels
        ' the LinkButton's postback, so no server Click event fires when the user clicks.
        __ctrl.OnClientClick = "openPasswordListPermalink(); return false;"

        Dim __ctrl1 As System.Web.UI.LiteralControl = Me.__BuildControl__control583()

        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147470, 180, False})

        Return __ctrl
    End Function

    ''' <summary>
    ''' Renders the separator that follows the Permalink link, placing a pipe before whatever comes
    ''' next in the toolbar.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control584() As System.Web.UI.LiteralControl
        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "&nbsp;|&nbsp;" & ChrW(13) & ChrW(10) & "                            "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 147650, 43, True})

        Return __ctrl
    End Function

End Class
End Namespace
