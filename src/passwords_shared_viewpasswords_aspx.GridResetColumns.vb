Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control518 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control518(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        ' Children are appended through AddParsedSubObject in markup order, so these five calls
        ' set the render order inside the cell: literal, element, literal, element, literal.
        ' Swapping two calls swaps their output.
        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control519()

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControl__control520()

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control527()

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControl__control528()

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl = __BuildControl__control534()

        __parser.AddParsedSubObject(__ctrl5)

    End Sub

    '''<summary>
    '''__BuildControl__control517 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control517() As Telerik.Web.UI.GridTemplateColumn

        ' Defines the ResetStatus column. The grid instantiates its ItemTemplate once per data
        ' row, calling __BuildControl__control518 each time, so every row gets its own fresh child
        ' controls.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn

        ' CompiledBindableTemplateBuilder wraps the builder delegate. The second argument, the
        ' value-extraction method, is Nothing, so this template supplies no values back from the
        ' row for two-way binding.
        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control518), Nothing)

        __ctrl.UniqueName = "ResetStatus"

        __ctrl.Visible = True

        ' SortExpression matches UniqueName, so sorting on this header orders rows by a data field
        ' named ResetStatus.
        __ctrl.SortExpression = "ResetStatus"

        __ctrl.HeaderText = "Reset Status"

        __ctrl.DataType = GetType(String)

        ' Filtering is off for this column, so it offers no filter input even when the grid
        ' filters other columns.
        __ctrl.AllowFiltering = False

        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        ' Only HeaderStyle gets a width, 85 pixels; ItemStyle receives alignment but no width
        ' here.
        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(85, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control537 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control537() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl

        ' The text is a carriage return and line feed followed by spaces. It only reproduces
        ' layout whitespace between tags and carries no content.
        __ctrl.Text = "" & ChrW(13) & ChrW(10) & "                                             "

        __ctrl.TemplateControl = Me

        ' Hands the new control and fixed numeric arguments to __PageInspector_SetTraceData. Each
        ' builder passes its own numbers unchanged.
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141852, 47, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control538 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control538() As System.Web.UI.WebControls.ImageButton

        ' Builds the per-row image button for the heartbeat cell. It shows the row's image and
        ' posts back a FilterAuditing command.
        Dim __ctrl As New System.Web.UI.WebControls.ImageButton

        __ctrl.TemplateControl = Me

        ' ApplyStyleSheetSkin runs before any property is assigned, so the values set below
        ' override anything the page theme's skin supplies.
        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "ValidationStatusImage"

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.CommandName = "FilterAuditing"

        ' The client script runs on click before the form submits. It does not return false, so
        ' the postback still follows.
        __ctrl.OnClientClick = "ShowAuditingFiltering();"

        __ctrl.Attributes("Style") = "vertical-align: text-top;"

        ' Row-dependent values are filled in the DataBinding handler, which runs when the grid
        ' binds the row, not here at construction time.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control538

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 141899, 316, False})

        Return __ctrl

    End Function

    Public Sub __DataBinding__control538(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        __ctrl = CType(sender, System.Web.UI.WebControls.ImageButton)

        Dim container As Telerik.Web.UI.GridItem
        ' Requires the button's binding container to be a Telerik GridItem; CType raises
        ' InvalidCastException otherwise.
        container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ' Eval reads PasswordID from the current data item. String.Format with "{0}" turns Nothing
        ' into an empty string and a number such as 42 into "42", so CommandArgument always
        ' receives a string.
        __ctrl.CommandArgument = Convert.ToString(String.Format("{0}", Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture)

        ' ToString is called on the Eval result directly, so a Nothing value raises
        ' NullReferenceException, while DBNull gives an empty ImageUrl.
        __ctrl.ImageUrl = Convert.ToString(Eval("HeartbeatImage").ToString(), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control539 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control539() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "" & ChrW(13) & ChrW(10) & "                                             "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 142215, 47, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control541 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control541() As System.Web.UI.DataBoundLiteralControl


        ' DataBoundLiteralControl(1, 1) reserves one static text slot and one data-bound slot.
        ' Only the bound slot, index 0, is filled, in __DataBind__control541.
        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control541

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 142460, 40, False})

        Return __ctrl

    End Function

    Public Sub __DataBind__control541(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim container As Telerik.Web.UI.GridItem
        container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)


        __ctrl.SetDataBoundString(0, Convert.ToString(Eval("HeartbeatTooltip").ToString(), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control540 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control540() As Telerik.Web.UI.RadToolTip

        ' Builds the tooltip for the row's ValidationStatusImage. Its content comes from a
        ' data-bound child rather than a fixed Text, so each row can show different text.
        Dim __ctrl As New Telerik.Web.UI.RadToolTip

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "HeartbeatRadToolTip"

        __ctrl.TargetControlID = "ValidationStatusImage"

        __ctrl.CssClass = "NotesRadToolTip"

        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element

        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter

        __ctrl.Skin = "Silk"

        ' Sticky keeps the tooltip open while the pointer is over the tooltip itself, so its
        ' content can be reached before it closes.
        __ctrl.Sticky = True


        ' The tooltip is used as an IParserAccessor so the literal is added as parsed content, the
        ' same way text written between its tags would be.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control541()

        __parser.AddParsedSubObject(__ctrl1)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 142262, 259, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control542 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control542() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl

        ' Same layout-only whitespace as the other literals, with fewer spaces; it closes the
        ' heartbeat cell's content.
        __ctrl.Text = "" & ChrW(13) & ChrW(10) & "                                        "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 142521, 42, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control536 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control536(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control537()

        __parser.AddParsedSubObject(__ctrl1)

        ' The image button is the second child, so it renders after the leading whitespace and
        ' before the tooltip.
        Dim __ctrl2 As System.Web.UI.WebControls.ImageButton = __BuildControl__control538()

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control539()

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Telerik.Web.UI.RadToolTip = __BuildControl__control540()

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl = __BuildControl__control542()

        __parser.AddParsedSubObject(__ctrl5)

    End Sub

    '''<summary>
    '''__BuildControl__control535 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control535() As Telerik.Web.UI.GridTemplateColumn

        ' Defines the HeartbeatStatus column. It follows the same pattern as ResetStatus but uses
        ' the heartbeat template and a 115-pixel header.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control536), Nothing)

        __ctrl.UniqueName = "HeartbeatStatus"

        __ctrl.Visible = True

        __ctrl.SortExpression = "HeartbeatStatus"

        __ctrl.HeaderText = "Heartbeat Status"

        __ctrl.DataType = GetType(String)

        ' Filtering is disabled here too, so neither status column offers a filter input.
        __ctrl.AllowFiltering = False

        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(115, System.Web.UI.WebControls.UnitType.Pixel)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control545 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control545() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "" & ChrW(13) & ChrW(10) & "                                            "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143043, 46, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control547 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control547() As System.Web.UI.DataBoundLiteralControl


        Dim __ctrl As New System.Web.UI.DataBoundLiteralControl(1, 1)

        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control547

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143262, 50, False})

        Return __ctrl

    End Function

    Public Sub __DataBind__control547(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)

        Dim container As Telerik.Web.UI.GridItem
        container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)


        ' Dependencies is HTML-encoded before display. For example, a value a<b renders as a&lt;b,
        ' so it shows as text inside the link.
        __ctrl.SetDataBoundString(0, Convert.ToString(System.Web.HttpUtility.HtmlEncode(Eval("Dependencies")), System.Globalization.CultureInfo.CurrentCulture))

    End Sub

    '''<summary>
    '''__BuildControl__control546 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control546() As System.Web.UI.WebControls.LinkButton

        ' Builds a LinkButton whose visible text is the encoded Dependencies literal. Clicking it
        ' sends a Dependencies command carrying the row's PasswordID.
        Dim __ctrl As New System.Web.UI.WebControls.LinkButton

        __ctrl.TemplateControl = Me

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "DependenciesButton"

        __ctrl.CssClass = "GridHyperlink"

        __ctrl.CommandName = "Dependencies"


        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' The literal becomes the link's content, so the link text comes from binding rather than
        ' from the Text property.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = __BuildControl__control547()

        __parser.AddParsedSubObject(__ctrl1)

        ' The button's DataBinding event fires before its children are bound. CommandArgument is
        ' therefore set first and the literal text second, both from the same row.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control546

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143089, 240, False})
        Return __ctrl

    End Function

    Public Sub __DataBinding__control546(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.LinkButton
        __ctrl = CType(sender, System.Web.UI.WebControls.LinkButton)

        Dim container As Telerik.Web.UI.GridItem
        container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        __ctrl.CommandArgument = Convert.ToString(String.Format("{0}", Eval("PasswordID")), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control548 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control548() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "" & ChrW(13) & ChrW(10) & "                                        "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143329, 42, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control544 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control544(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control545()

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.LinkButton = __BuildControl__control546()

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control548()

        __parser.AddParsedSubObject(__ctrl3)

    End Sub

    '''<summary>
    '''__BuildControl__control549 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control549(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

    '''<summary>
    '''__BuildControl__control543 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control543() As Telerik.Web.UI.GridTemplateColumn

        ' Defines the Dependencies column. Unlike the two status columns, it also sets DataField
        ' and Reorderable.
        Dim __ctrl As New Telerik.Web.UI.GridTemplateColumn

        __ctrl.ItemTemplate = New System.Web.UI.CompiledBindableTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf __BuildControl__control544), Nothing)

        ' DataField names the same Dependencies field that the template displays and that
        ' UniqueName and SortExpression use.
        __ctrl.DataField = "Dependencies"

        __ctrl.UniqueName = "Dependencies"

        __ctrl.SortExpression = "Dependencies"

        __ctrl.HeaderText = "Dependencies"

        __ctrl.DataType = GetType(String)

        __ctrl.HeaderStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.ItemStyle.HorizontalAlign = System.Web.UI.WebControls.HorizontalAlign.Center

        __ctrl.HeaderStyle.Width = New System.Web.UI.WebControls.Unit(50, System.Web.UI.WebControls.UnitType.Pixel)

        ' Reorderable is False, so this column cannot be dragged to another position when column
        ' reordering is enabled.
        __ctrl.Reorderable = False

        __ctrl.AllowFiltering = False

        __BuildControl__control549(__ctrl.ItemStyle)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control552 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control552() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "" & ChrW(13) & ChrW(10) & "                                            "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143932, 46, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control554 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control554() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "" & ChrW(13) & ChrW(10) & "                                                "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144027, 50, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control555 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control555() As System.Web.UI.WebControls.Image

        ' Builds a plain Image showing a yes or no icon for PasswordResetEnabled. It is not a
        ' button, so clicking it causes no postback.
        Dim __ctrl As New System.Web.UI.WebControls.Image

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "PasswordResetEnabledEnabledImage"

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.Attributes("Style") = "vertical-align: middle;"

        ' The ImageUrl is chosen per row when the image data-binds, not at construction.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control555

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144077, 267, False})

        Return __ctrl

    End Function

    Public Sub __DataBinding__control555(ByVal sender As Object, ByVal e As System.EventArgs)

        Dim __ctrl As System.Web.UI.WebControls.Image
        __ctrl = CType(sender, System.Web.UI.WebControls.Image)

        Dim container As Telerik.Web.UI.GridItem
        container = CType(__ctrl.BindingContainer, Telerik.Web.UI.GridItem)

        ' The comparison is an exact, case-sensitive string match. A Boolean False gives "False"
        ' and selects /images/no.png; True, DBNull (which gives "") or any other text selects
        ' /images/yes.png. This handler reads container.DataItem through DataBinder.Eval, so a row
        ' without a DataItem raises an exception.
        __ctrl.ImageUrl = Convert.ToString(IIf(System.Web.UI.DataBinder.Eval(container.DataItem, "PasswordResetEnabled").ToString() = "False", "/images/no.png", "/images/yes.png"), System.Globalization.CultureInfo.CurrentCulture)

    End Sub

    '''<summary>
    '''__BuildControl__control556 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control556() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "" & ChrW(13) & ChrW(10) & "                                            "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144344, 46, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control553 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control553() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' PasswordResetEnabledDiv is a server-side div with an ID, so each row's instance can be
        ' found with FindControl. It holds the yes/no image between two literals.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.TemplateControl = Me

        __ctrl.ID = "PasswordResetEnabledDiv"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control554()

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Image = __BuildControl__control555()

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control556()

        __parser.AddParsedSubObject(__ctrl3)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 143978, 418, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control557 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control557() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "" & ChrW(13) & ChrW(10) & "                                             "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144396, 47, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control559 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control559() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "" & ChrW(13) & ChrW(10) & "                                                "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144485, 50, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control560 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control560() As System.Web.UI.WebControls.Image

        ' Builds an info image with a fixed URL and no data binding, so it looks the same in every
        ' row.
        Dim __ctrl As New System.Web.UI.WebControls.Image

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "UnmanagedImage"

        __ctrl.BorderWidth = New System.Web.UI.WebControls.Unit(0, System.Web.UI.WebControls.UnitType.Pixel)

        __ctrl.ImageUrl = "/images/white-info-16.png"

        __ctrl.Attributes("Style") = "vertical-align: text-top;"

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144535, 147, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control561 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control561() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "" & ChrW(13) & ChrW(10) & "                                                "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144682, 50, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control562 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control562() As Telerik.Web.UI.RadToolTip

        ' RadToolTip2 targets UnmanagedImage in the same row and shows fixed Text. The heartbeat
        ' tooltip, by contrast, gets its body from data.
        Dim __ctrl As New Telerik.Web.UI.RadToolTip

        __ctrl.ApplyStyleSheetSkin(Me.Page)

        __ctrl.ID = "RadToolTip2"

        __ctrl.TargetControlID = "UnmanagedImage"

        __ctrl.CssClass = "NotesRadToolTip"

        __ctrl.RelativeTo = Telerik.Web.UI.ToolTipRelativeDisplay.Element

        __ctrl.Position = Telerik.Web.UI.ToolTipPosition.BottomCenter

        __ctrl.Skin = "Silk"

        __ctrl.Sticky = True

        __ctrl.Text = "The Host for this record is set to Unmanaged, which means no Password Resets can occur."

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144732, 299, False})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control563 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control563() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "" & ChrW(13) & ChrW(10) & "                                             "

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145031, 47, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control558 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control558() As System.Web.UI.HtmlControls.HtmlGenericControl

        ' UnmanagedHostDiv groups the info image with its tooltip. Neither this div nor
        ' PasswordResetEnabledDiv has Visible set in these builders, so both are created in every
        ' row that uses this template.
        Dim __ctrl As New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        __ctrl.TemplateControl = Me

        __ctrl.ID = "UnmanagedHostDiv"

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control559()

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.Image = __BuildControl__control560()

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control561()

        __parser.AddParsedSubObject(__ctrl3)

        ' The tooltip is added after its target image, as in the heartbeat cell.
        Dim __ctrl4 As Telerik.Web.UI.RadToolTip = __BuildControl__control562()

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl = __BuildControl__control563()

        __parser.AddParsedSubObject(__ctrl5)

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 144443, 641, False})
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control564 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control564() As System.Web.UI.LiteralControl

        Dim __ctrl As New System.Web.UI.LiteralControl

        __ctrl.Text = "" & ChrW(13) & ChrW(10) & "                                        "

        __ctrl.TemplateControl = Me

        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 145084, 42, True})

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control551 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control551(ByVal __ctrl As System.Web.UI.Control)

        ' Fills a passed container with two divs separated by literals. PasswordResetEnabledDiv
        ' comes first and UnmanagedHostDiv second, which is their render order.
        Dim __parser As System.Web.UI.IParserAccessor = CType(__ctrl, System.Web.UI.IParserAccessor)

        Dim __ctrl1 As System.Web.UI.LiteralControl = __BuildControl__control552()

        __parser.AddParsedSubObject(__ctrl1)

        ' The second child is the reset-enabled div; the literal before it only carries
        ' whitespace.
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControl__control553()

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.LiteralControl = __BuildControl__control557()

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlGenericControl = __BuildControl__control558()

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As System.Web.UI.LiteralControl = __BuildControl__control564()

        __parser.AddParsedSubObject(__ctrl5)

    End Sub

    '''<summary>
    '''__BuildControl__control565 builder method.
    '''</summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control565(ByVal __ctrl As System.Web.UI.WebControls.TableItemStyle)

    End Sub

End Class
End Namespace
