Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control443 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control443(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Each data-binding handler in this class recovers the same pair of objects: the control
        ' whose DataBinding event fired, and the grid row that holds it.
        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender, System.Web.UI.WebControls.Image)
        ' The template is instantiated inside a Telerik grid row, so BindingContainer is that
        ' GridItem and its DataItem is the current row's record. The cast throws
        ' InvalidCastException if this handler is ever attached to a control outside a grid item.
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' The image's tooltip becomes the HTML-encoded text of GenericField9. A DBNull field gives
        ' "" through ToString, so such rows get an empty tooltip rather than an exception.
        target.Attributes("title") = System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField9").ToString()), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control444 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control444() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' This markup is emitted as fixed text with no binding; it closes an anchor that earlier
        ' markup in the same cell opened.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        ")

        ' Setting TemplateControl to the page ties the control to it, so app-relative paths and
        ' template lookups resolve against this page.
        __ctrl.TemplateControl = Me
        ' Hands the new control to the page's trace hook. The array's contents are passed through
        ' as they stand and are not used elsewhere in this class.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121518, 89, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control445 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control445() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        ' The stylesheet skin is applied before any property is set. Values assigned afterward
        ' therefore override the theme.
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "URLFillerGen9"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ' The "~/" prefix is resolved against the application root when the image renders.
        __ctrl.ImageUrl = "~/images/spacer.gif"
        ' The tooltip starts empty. __DataBinding__control445 decides per row whether the image
        ' shows at all.
        __ctrl.Attributes("title") = ""
        ' The handler runs once per row when the grid binds the template, not when the control is
        ' built.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control445

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121607, 248, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control445 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control445(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' The spacer is visible only when GenericField9 is empty, so it fills the slot when there
        ' is nothing to show. Example: a field value of "" encodes to "", IIf picks "True", and
        ' CBool gives True. A value of "x" gives "False", which hides the spacer.
        target.Visible = CBool(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField9").ToString()) = "", "True", "False"))
    End Sub

    '''<summary>
    '''__BuildControl__control446 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control446() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' A whitespace-only literal that keeps the rendered markup indented and separates sibling
        ' controls.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                        ")

        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 121855, 42, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control441 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control441(ByVal __ctrl As System.Web.UI.Control)
        ' Builds the cell contents for the first GenericField9 template column, once per row
        ' instantiation.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl2 As System.Web.UI.WebControls.Image
        Dim __ctrl3 As System.Web.UI.LiteralControl
        Dim __ctrl4 As System.Web.UI.WebControls.Image
        Dim __ctrl5 As System.Web.UI.LiteralControl

        ' Children are added in render order: data-bound literal, image, closing literal, spacer
        ' image, then whitespace. The closing anchor text sits right after the image, so
        ' reordering these calls would break the HTML nesting of the cell.
        __ctrl1 = Me.__BuildControl__control442()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

        __ctrl2 = Me.__BuildControl__control443()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)

        __ctrl3 = Me.__BuildControl__control444()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl3)

        __ctrl4 = Me.__BuildControl__control445()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl4)

        __ctrl5 = Me.__BuildControl__control446()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl5)

    End Sub

    '''<summary>
    '''__BuildControl__control440 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control440() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        ' The grid calls __BuildControl__control441 to fill each row's cell. Passing Nothing as
        ' the second argument gives the template no method for extracting values back, so the
        ' column binds one way only.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control441), Nothing)
        __ctrl.DataField = "GenericField9"
        ' UniqueName identifies the column within the grid. GenericField9 backs three columns
        ' here, named URL1, URL2 and Date, so each needs its own name to be found separately.
        __ctrl.UniqueName = "GenericField9URL1"
        __ctrl.SortExpression = "GenericField9"
        __ctrl.HeaderText = "Field 9"
        __ctrl.DataType = GetType(String)
        ' Typing in the filter box posts back automatically and filters rows whose value contains
        ' the typed text.
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains
        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control449 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control449() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' Three static strings and two bound strings. They render interleaved as static0, bound0,
        ' static1, bound1, static2, which yields <a href="javascript: MM_openBrWindow('ARG');"
        ' ...>TEXT</a>.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        ' The open quote after MM_openBrWindow( is closed by the next static string. The bound
        ' value between them must therefore be JavaScript-string-safe, which ToScriptHrefArgument
        ' provides.
        __ctrl.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
        __ctrl.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
        ' Both bound strings stay empty until __DataBind__control449 fills them during row data
        ' binding.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control449

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 122297, 471, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control449 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control449(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' Slot 0 lands inside the quoted script argument, so it goes through ToScriptHrefArgument.
        ' Plain HTML encoding would not escape characters that matter inside the script string.
        target.SetDataBoundString(0, ToScriptHrefArgument(Eval("GenericField9")))
        ' Slot 1 becomes the link text. An empty field renders "&nbsp;" so the anchor still has
        ' visible width, and any other value is HTML-encoded. IIf evaluates both branches before
        ' choosing, so Eval and HtmlEncode run even when "&nbsp;" is picked.
        target.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField9").ToString()) Is System.DBNull.Value Or System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField9").ToString() = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("GenericField9"))), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control448 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control448(ByVal __ctrl As System.Web.UI.Control)
        ' Fills each cell of the second GenericField9 template column with the single anchor
        ' literal built by __BuildControl__control449.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl

        __ctrl1 = Me.__BuildControl__control449()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control447 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control447() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        ' Same one-way template pattern as the first GenericField9 column, but with the link-only
        ' cell and no centering styles.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control448), Nothing)
        __ctrl.DataField = "GenericField9"
        ' Like the other GenericField9 columns, this one differs only in UniqueName, which the
        ' grid uses to tell them apart.
        __ctrl.UniqueName = "GenericField9URL2"
        __ctrl.SortExpression = "GenericField9"
        __ctrl.HeaderText = "Field 9"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control450 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control450() As Telerik.Web.UI.GridDateTimeColumn

        Dim __ctrl As Telerik.Web.UI.GridDateTimeColumn

        ' A date column bound to the same GenericField9 source as the two template columns,
        ' formatted and filtered by the grid itself.
        __ctrl = New Telerik.Web.UI.GridDateTimeColumn
        __ctrl.DataField = "GenericField9"
        __ctrl.UniqueName = "GenericField9Date"
        __ctrl.SortExpression = "GenericField9"
        __ctrl.HeaderText = "Field 9"
        ' With DataType DateTime the grid treats the column's values and filter input as dates
        ' rather than strings.
        __ctrl.DataType = GetType(System.DateTime)
        ' Empty strings from the data source are treated as null rather than parsed as dates.
        __ctrl.ConvertEmptyStringToNull = True
        __ctrl.ItemStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(140, System.Web.UI.WebControls.UnitType.Pixel)
        ' The filter box is 110 pixels wide, narrower than the 140-pixel cell and header, so it
        ' fits inside the column.
        __ctrl.FilterControlWidth = New System.Web.UI.WebControls.Unit(110, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control453 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control453() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' Two static strings around one bound string render as static0, bound0, static1, placing
        ' the field text between two whitespace runs.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                            ")
        __ctrl.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control453

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 123693, 221, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control453 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control453(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' Shows GenericField10 HTML-encoded, or "&nbsp;" when it is empty. A DBNull value turns
        ' into "" through ToString, so null fields also render "&nbsp;" and never an empty cell.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField10").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("GenericField10").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control452 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control452(ByVal __ctrl As System.Web.UI.Control)
        ' Fills each GenericField10 plain-text cell with the single literal from
        ' __BuildControl__control453.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl

        __ctrl1 = Me.__BuildControl__control453()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control451 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control451() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        ' Plain text column for GenericField10. Its UniqueName equals the data field, unlike the
        ' password-style column below that shares the same source.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control452), Nothing)
        __ctrl.DataField = "GenericField10"
        __ctrl.UniqueName = "GenericField10"
        __ctrl.SortExpression = "GenericField10"
        __ctrl.HeaderText = "Field 10"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control456 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control456() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Leading whitespace before the password link button in the GenericField10 password cell.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                            ")

        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124365, 46, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control458 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control458() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' One static and one bound string. Static slot 0 is never set, so only the bound text
        ' renders.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control458

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125210, 52, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control458 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control458(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' The link button's visible text is whatever MaskPassword returns for GenericField10, so
        ' the raw field value never appears as this text.
        target.SetDataBoundString(0, System.Convert.ToString(MaskPassword(Eval("GenericField10").ToString()), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control457 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control457() As System.Web.UI.WebControls.LinkButton

        Dim __ctrl As System.Web.UI.WebControls.LinkButton

        ' Builds the clickable masked-value link for the GenericField10 password column.
        __ctrl = New System.Web.UI.WebControls.LinkButton
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "MaskedGenericField10Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        ' Client-side script toggles the display. It receives the button's id and current inner
        ' HTML, and returning false stops the LinkButton from posting back.
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        __ctrl.Attributes("Style") = "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;"
        ' The masked-text literal is added as the button's only child, so it renders as the link's
        ' content.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl

        __ctrl1 = Me.__BuildControl__control458()
        __parser.AddParsedSubObject(__ctrl1)

        ' During DataBind the button raises its own DataBinding before its children bind.
        ' __DataBinding__control457 therefore sets the attributes and visibility, and the child
        ' literal then fills in the masked text.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control457

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 124411, 868, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control457 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control457(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.LinkButton
        target = CType(sender, System.Web.UI.WebControls.LinkButton)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' Packs seven fields into a custom attribute separated by the "¿" character: PasswordID,
        ' encoded Title, an empty slot, masked value, strength text, encoded UserName and encoded
        ' Description. Example: ID 7, Title "Mail", UserName "user1", Description "notes" gives
        ' "7¿Mail¿¿<masked>¿<strength>¿user1¿notes". Any reader that splits the attribute depends
        ' on this position order.
        target.Attributes("hiddenValues") = System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), "", MaskPassword(Eval("GenericField10").ToString()), GetPasswordStrengthText2(Eval("GenericField10").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString())), System.Globalization.CultureInfo.CurrentCulture)
        ' The string "false" or "true" is converted by CBool, so the button is hidden exactly when
        ' GenericField10 is empty.
        target.Visible = CBool(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField10").ToString()) = "", "false", "true"))
    End Sub

    '''<summary>
    '''__BuildControl__control459 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control459() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' Four static and three bound strings render as static0, bound0, static1, bound1, static2,
        ' bound2, static3. This produces an outer div with a bound display style, and an inner div
        ' with a bound id and a bound commandargument.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
        ' clipValue is always written empty here, and the inner div carries only its id and
        ' commandargument.
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control459

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 125279, 653, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control459 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control459(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' The copy container is displayed as "block" when GenericField10 has a value and as "none"
        ' when it is empty. This mirrors the visibility rule of the masked link button.
        target.SetDataBoundString(0, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField10").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
        ' The inner div's id is the HTML-encoded PasswordID, which makes it distinct per row as
        ' long as IDs are distinct.
        target.SetDataBoundString(1, System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture))
        ' The commandargument holds five "¿"-separated fields: the literal
        ' "GenericField10Password" (the same text as the column's UniqueName), then encoded Title,
        ' encoded Description, PasswordID and encoded UserName. Example:
        ' "GenericField10Password¿Mail¿notes¿7¿user1". Note that this order differs from the
        ' hiddenValues order on the link button.
        target.SetDataBoundString(2, System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField10Password", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control455 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control455(ByVal __ctrl As System.Web.UI.Control)
        ' Builds each GenericField10 password cell.
        Dim __ctrl1 As System.Web.UI.LiteralControl
        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton
        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl

        ' Render order is whitespace, masked link button, then clipboard container.
        __ctrl1 = Me.__BuildControl__control456()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

        __ctrl2 = Me.__BuildControl__control457()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)

        __ctrl3 = Me.__BuildControl__control459()
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl3)

    End Sub

    '''<summary>
    '''__BuildControl__control454 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control454() As Telerik.Web.UI.GridTemplateColumn

        Dim __ctrl As Telerik.Web.UI.GridTemplateColumn

        __ctrl = New Telerik.Web.UI.GridTemplateColumn
        ' One-way template whose rows are built by __BuildControl__control455.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control455), Nothing)
        __ctrl.DataField = "GenericField10"
        ' This UniqueName is repeated as the first field of the clipboard div's commandargument.
        ' Renaming one without the other breaks the match between them.
        __ctrl.UniqueName = "GenericField10Password"
        __ctrl.SortExpression = "GenericField10"
        __ctrl.HeaderText = "Field 10"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Telerik.Web.UI.GridKnownFunction.Contains

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control462 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control462() As System.Web.UI.DataBoundLiteralControl

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        ' Three static and two bound strings render as static0, bound0, static1, bound1, static2:
        ' an anchor whose script argument and display style are both bound.
        __ctrl = New System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        ' The anchor is left open here. It must be closed by a later sibling, such as the literal
        ' from __BuildControl__control464.
        __ctrl.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control462

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126545, 291, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control462 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control462(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' The href argument is escaped by ToScriptHrefArgument for the same reason as in the
        ' GenericField9 link.
        target.SetDataBoundString(0, ToScriptHrefArgument(Eval("GenericField10")))
        ' The launch anchor is hidden with display none when GenericField10 is empty. It is still
        ' rendered, just not shown.
        target.SetDataBoundString(1, System.Convert.ToString(IIf(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField10").ToString()) = "", "none", "block"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control463 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control463() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Page)
        __ctrl.ID = "LaunchURLImageGen10"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        ' This path is rooted at the site. It does not go through the application path the way the
        ' "~/" spacer path does.
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        ' Aligns the icon with the top of the surrounding text.
        __ctrl.Attributes("Style") = "vertical-align: text-top;"
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control463

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 126889, 259, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control463 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control463(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim Container As Telerik.Web.UI.GridItem
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender, System.Web.UI.WebControls.Image)
        Container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)
        ' The icon's tooltip shows the HTML-encoded GenericField10 value, or "" when the field is
        ' empty or DBNull.
        target.Attributes("title") = System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(System.Web.UI.DataBinder.Eval(Container.DataItem, "GenericField10").ToString()), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    '''<summary>
    '''__BuildControl__control464 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control464() As System.Web.UI.LiteralControl

        Dim __ctrl As System.Web.UI.LiteralControl

        ' Closing markup for the GenericField10 launch anchor opened by the literal from
        ' __BuildControl__control462.
        __ctrl = New System.Web.UI.LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        ")

        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127148, 89, True})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control465 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control465() As System.Web.UI.WebControls.Image

        Dim __ctrl As System.Web.UI.WebControls.Image

        __ctrl = New System.Web.UI.WebControls.Image
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Page)
        ' A spacer counterpart to URLFillerGen9 for GenericField10, loaded from the app-relative
        ' spacer image with an empty tooltip.
        __ctrl.ID = "URLFillerGen10"
        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        __ctrl.Attributes("title") = ""
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control465

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 127237, 250, False})
        Return __ctrl

    End Function

    ''' <summary>
    ''' Makes a value safe to place inside the single-quoted script argument of a javascript: href.
    ''' The order of steps matters. First the value becomes a current-culture string and is escaped
    ''' for a JavaScript string literal. Then "%" becomes "%25", because the browser percent-decodes
    ''' a javascript: URL before running it. Finally the result is encoded for an HTML attribute.
    ''' Example: "a%20b" stays "a%20b" after script escaping, becomes "a%2520b", and passes the
    ''' attribute encoding unchanged. The browser decodes it back to "a%20b" rather than "a b". A
    ''' null value becomes an empty argument.
    ''' </summary>
    Private Shared Function ToScriptHrefArgument(ByVal value As Object) As String
        Return System.Web.HttpUtility.HtmlAttributeEncode(System.Web.HttpUtility.JavaScriptStringEncode(System.Convert.ToString(value, System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "%25"))
    End Function

End Class
End Namespace
