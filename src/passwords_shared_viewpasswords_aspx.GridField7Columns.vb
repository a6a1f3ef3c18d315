Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Creates the literal that fills each row's cell in the plain-text Field 7 column. Two static
    ''' whitespace strings surround one data-bound slot, so the output is static 0, then bound 0,
    ''' then static 1. The DataBinding handler is attached here and runs each time a row binds, so
    ''' the slot is refilled for every row instead of being fixed when the control is built.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control393() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ' The constructor arguments size the control: two static strings and one bound slot. Every
        ' SetStaticString and SetDataBoundString index used on it must stay inside those counts.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control393
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 106763, 219, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Fills the cell text for one row. BindingContainer is cast to GridItem, so this handler works
    ''' only while the literal sits inside a Telerik grid row; in any other container the cast
    ''' throws.
    ''' </summary>
    Public Sub __DataBind__control393(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' The value's text is HTML-encoded, and if the result is empty it is replaced by &nbsp; so
        ' the cell keeps its height. A DBNull value becomes an empty string through ToString and
        ' gets the same treatment. IIf evaluates both branches, so the value is read and encoded
        ' twice per row. For example, "a<b" gives "a&lt;b" and "" gives "&nbsp;".
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField7").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Template body for the plain column. It is called once per grid item with that item's cell
    ''' container as __ctrl, and adds the single literal as the container's only child.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control392(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim GenericField7LiteralControl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control393
        ' AddParsedSubObject makes the literal a child of the cell container, and that is how it
        ' ends up rendered inside the cell.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(GenericField7LiteralControl)
    End Sub
    
    ''' <summary>
    ''' Defines the read-only text column for GenericField7. Five columns in this class bind this
    ''' same DataField, each with its own UniqueName: GenericField7, GenericField7Password,
    ''' GenericField7URL1, GenericField7URL2 and GenericField7Date. The grid tells columns apart by
    ''' UniqueName, so no two of them may share one.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control391() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        ' The template builder calls __BuildControl__control392 once per item. The second argument
        ' is Nothing, so no method is supplied to read values back out of the template.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control392), Nothing)
        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(String)
        ' AutoPostBackOnFilter posts the page back as soon as the filter box changes. The Contains
        ' function then keeps the rows whose GenericField7 text includes the typed text.
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Leading whitespace before the show/hide button in the masked column. It is a plain
    ''' LiteralControl with no binding, so every row renders the same text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control396() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107429, 46, true})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Holds the button's visible label. It is built with one static slot and one bound slot; the
    ''' static slot is never set, so only the bound text reaches the output.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control398() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control398
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108270, 51, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets the label to whatever MaskPassword returns for the row's GenericField7 value.
    ''' </summary>
    Public Sub __DataBind__control398(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(Me.Eval("GenericField7").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Builds the clickable masked value for Field 7. ApplyStyleSheetSkin runs before the property
    ''' assignments, so any theme skin values are overwritten by the CssClass, ToolTip and style
    ''' that are set explicitly after it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control397() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaskedGenericField7Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        ' The client handler receives the button's id and its current inner HTML. Returning false
        ' cancels the LinkButton's postback, so show/hide happens in the browser without a server
        ' round trip.
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim MaskedGenericField7ButtonLiteralControl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control398
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        ' The label literal becomes the button's child, so its text renders as the link's inner
        ' HTML. That is the same innerHTML that the click passes to initiateShowHidePassword.
        __parser.AddParsedSubObject(MaskedGenericField7ButtonLiteralControl)
        ' This handler sets hiddenValues and Visible for each row. The child label is filled by
        ' its own handler.
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control397
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 107475, 863, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Per-row setup of the button. It packs row data into an attribute for client script, and it
    ''' hides the button when the row has no Field 7 value.
    ''' </summary>
    Public Sub __DataBinding__control397(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.LinkButton
        target = CType(sender,System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' hiddenValues joins seven fields with the ¿ character, in this order: PasswordID, encoded
        ' Title, an empty string, the masked value, the strength text, encoded UserName and
        ' encoded Description. For PasswordID 12, Title "Mail", UserName "user1" and an empty
        ' Description, the result starts "12¿Mail¿¿" and ends "¿user1¿". Because the third field
        ' is always empty, splitting on ¿ finds two separators in a row at that position.
        CType(target,Global.System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), "", MaskPassword(Me.Eval("GenericField7").ToString), GetPasswordStrengthText2(Me.Eval("GenericField7").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' CBool("false") gives False, so an empty Field 7 leaves the button out of the page
        ' entirely. A server control with Visible False emits no markup.
        target.Visible = CBool(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString) = "", "false", "true"))
    End Sub
    
    ''' <summary>
    ''' Builds the clipboard block. Four static strings alternate with three bound slots, which
    ''' supply, in order, the outer div's display value, the inner div's id and the commandargument
    ''' attribute.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control399() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        ' Four static strings and three bound slots: static 0, bound 0, static 1, bound 1, static
        ' 2, bound 2, static 3.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control399
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 108338, 650, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Fills the three slots of the clipboard markup for one row.
    ''' </summary>
    Public Sub __DataBind__control399(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' Slot 0 becomes the CSS display value. It is "none" for an empty Field 7, so the copy
        ' block hides together with the masked button, and "block" otherwise.
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString) = "", "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Global.System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordID")), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' Slot 2, the commandargument, starts with the literal text GenericField7Password,
        ' followed by encoded Title, encoded Description, PasswordID and encoded UserName, all
        ' joined by ¿. For PasswordID 12, Title "Mail", an empty Description and UserName "user1",
        ' it reads GenericField7Password¿Mail¿¿12¿user1. The field order differs from hiddenValues
        ' on the button, where PasswordID comes first, so client code cannot read both strings by
        ' the same positions.
        target.SetDataBoundString(2, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField7Password", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Template body for the masked column. Children are added in render order: whitespace, then
    ''' the show/hide button, then the clipboard block. Changing the order of these calls changes
    ''' the order of the cell's markup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control395(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim LiteralControlGen7 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control396
        Dim MaskedGenericField7Button As Global.System.Web.UI.WebControls.LinkButton
        Dim LiteralControlGen7Password As Global.System.Web.UI.DataBoundLiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(LiteralControlGen7)
        MaskedGenericField7Button = Me.__BuildControl__control397
        __parser.AddParsedSubObject(MaskedGenericField7Button)
        LiteralControlGen7Password = Me.__BuildControl__control399
        __parser.AddParsedSubObject(LiteralControlGen7Password)
    End Sub
    
    ''' <summary>
    ''' The masked column shares its DataField, SortExpression, header and filter with the plain
    ''' Field 7 column. Only its UniqueName, GenericField7Password, and its item template differ.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control394() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control395), Nothing)
        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7Password"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Opening part of the icon launch link. Static 0 ends at the start of an MM_openBrWindow call
    ''' inside a javascript: href. Bound slot 0 supplies the call's single-quoted argument. Static 1
    ''' closes the call and starts an inline display style, and bound slot 1 fills in the display
    ''' value. The anchor is left open here; the literal from __BuildControl__control404 emits the
    ''' closing &lt;/a&gt;.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control402() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control402
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109639, 289, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Fills the link's argument and its display value for one row.
    ''' </summary>
    Public Sub __DataBind__control402(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        ' LaunchUrlArgument already returns encoded text for this position, so its result goes
        ' straight to SetDataBoundString without the Convert.ToString wrapper that the other slots
        ' use.
        target.SetDataBoundString(0, LaunchUrlArgument(Me.Eval("GenericField7")))
        ' An empty Field 7 gives display none, which hides the link and the icon inside it. In
        ' that case the spacer image from __BuildControl__control405 renders instead.
        target.SetDataBoundString(1, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString) = "", "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Icon placed inside the launch link. Its ImageUrl starts at the site root, while the spacer
    ''' uses an application-relative ~/ path.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control403() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "LaunchURLImageGen7"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "/images/black-internet-16.png"
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control403
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 109981, 257, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' The icon's title attribute is the row's HTML-encoded Field 7 text, so hovering over the icon
    ''' shows the value.
    ''' </summary>
    Public Sub __DataBinding__control403(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender,System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        CType(target,Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", Global.System.Convert.ToString(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Closes the anchor opened by the literal from __BuildControl__control402. This literal must
    ''' therefore be added after the icon and before the spacer.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control404() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         </a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110238, 89, true})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Spacer image that stands in for the link when there is no Field 7 value. The ~/ path is
    ''' resolved against the application root when the control renders, and the empty title sets no
    ''' tooltip text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control405() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "URLFillerGen7"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.ImageUrl = "~/images/spacer.gif"
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control405
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110327, 248, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Visibility is the reverse of the link's: "True" for an empty value and "False" otherwise,
    ''' using the same emptiness test as the link's display slot, so each row shows exactly one of
    ''' the two. For example, "" renders the spacer and gives the link display none; "x" omits the
    ''' spacer and gives the link display block.
    ''' </summary>
    Public Sub __DataBinding__control405(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.Image
        target = CType(sender,System.Web.UI.WebControls.Image)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.Visible = CBool(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString) = "", "True", "False"))
    End Sub
    
    ''' <summary>
    ''' Trailing whitespace after the spacer. It is static and identical in every row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control406() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 110575, 42, true})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Template body for the icon URL column. The add order matters: opening-anchor literal, icon,
    ''' closing-anchor literal, spacer, then trailing whitespace. Adding the icon after the closing
    ''' literal would put it outside the link.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control401(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim LaunchURLLiteralControlGen7 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control402
        Dim LaunchURLImageGen7 As Global.System.Web.UI.WebControls.Image
        Dim LiteralControlGen7 As Global.System.Web.UI.LiteralControl
        Dim URLFillerGen7 As Global.System.Web.UI.WebControls.Image
        Dim LiteralControl36 As Global.System.Web.UI.LiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(LaunchURLLiteralControlGen7)
        LaunchURLImageGen7 = Me.__BuildControl__control403
        __parser.AddParsedSubObject(LaunchURLImageGen7)
        LiteralControlGen7 = Me.__BuildControl__control404
        __parser.AddParsedSubObject(LiteralControlGen7)
        URLFillerGen7 = Me.__BuildControl__control405
        __parser.AddParsedSubObject(URLFillerGen7)
        LiteralControl36 = Me.__BuildControl__control406
        __parser.AddParsedSubObject(LiteralControl36)
    End Sub
    
    ''' <summary>
    ''' Icon-style URL column for Field 7, with UniqueName GenericField7URL1. Header and cells are
    ''' centred, so the icon or the spacer sits in the middle of the cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control400() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control401), Nothing)
        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7URL1"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Center
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Second URL column, where the value itself is the link text. Static 0 opens the anchor with
    ''' the MM_openBrWindow call, and bound 0 is the call's argument. Static 1 closes the href and
    ''' opens the link body, bound 1 is the visible text, and static 2 closes the anchor. For an
    ''' empty value the anchor is not hidden; its body becomes &amp;nbsp; instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control409() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        __ctrl.SetStaticString(2, "</a>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control409
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 111017, 471, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Fills the link target and the link text of the second URL column for one row.
    ''' </summary>
    Public Sub __DataBind__control409(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, LaunchUrlArgument(Me.Eval("GenericField7")))
        ' The link text is &nbsp; when the raw Field 7 text is empty, and the HTML-encoded value
        ' otherwise. VB's Or evaluates both of its sides and IIf evaluates both of its results, so
        ' the value is read several times per row.
        target.SetDataBoundString(1, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString) Is System.DBNull.Value Or Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField7").ToString = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField7"))), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Template body for the second URL column. A single literal carries the whole anchor.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control408(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim LaunchURLLiteralControlGen7 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control409
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(LaunchURLLiteralControlGen7)
    End Sub
    
    ''' <summary>
    ''' Uses the same DataField, sort and filter as the other Field 7 columns, with UniqueName
    ''' GenericField7URL2. No alignment is set, so its cells keep the grid's default alignment.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control407() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control408), Nothing)
        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7URL2"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Date view of the same GenericField7 field. DataType Date sets the column's value type to
    ''' dates, and ConvertEmptyStringToNull turns an empty string into null instead of a date. The
    ''' 110-pixel filter box fits inside the 140-pixel width set for the header and the cells.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control410() As Global.Telerik.Web.UI.GridDateTimeColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridDateTimeColumn
        __ctrl = New Global.Telerik.Web.UI.GridDateTimeColumn()
        __ctrl.DataField = "GenericField7"
        __ctrl.UniqueName = "GenericField7Date"
        __ctrl.SortExpression = "GenericField7"
        __ctrl.HeaderText = "Field 7"
        __ctrl.DataType = GetType(Date)
        __ctrl.ConvertEmptyStringToNull = true
        __ctrl.ItemStyle.Width = New Global.System.Web.UI.WebControls.Unit(140, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.HeaderStyle.Width = New Global.System.Web.UI.WebControls.Unit(140, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.FilterControlWidth = New Global.System.Web.UI.WebControls.Unit(110, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Plain-text literal for Field 8, laid out like the Field 7 literal: whitespace, one bound
    ''' slot, whitespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control413() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control413
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 112409, 219, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Same rule as for Field 7: the HTML-encoded GenericField8 text, or &amp;nbsp; when that text
    ''' is empty.
    ''' </summary>
    Public Sub __DataBind__control413(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField8").ToString) = "", "&nbsp;", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("GenericField8").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Template body for the plain Field 8 column. It adds its one literal to the cell container
    ''' passed in.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control412(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim GenericField8LiteralControl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control413
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(GenericField8LiteralControl)
    End Sub
    
    ''' <summary>
    ''' Read-only Field 8 column. Its UniqueName, GenericField8, must stay distinct from
    ''' GenericField8Password, which binds the same DataField.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control411() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control412), Nothing)
        __ctrl.DataField = "GenericField8"
        __ctrl.UniqueName = "GenericField8"
        __ctrl.SortExpression = "GenericField8"
        __ctrl.HeaderText = "Field 8"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Whitespace before the Field 8 show/hide button, the same in every row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control416() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl
        __ctrl = New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113075, 46, true})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Label for the Field 8 button. As with Field 7, the one static slot is left unset, so only
    ''' the masked text renders.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control418() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(1, 1)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control418
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113916, 51, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Sets the Field 8 button's label to the text MaskPassword returns for GenericField8.
    ''' </summary>
    Public Sub __DataBind__control418(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(MaskPassword(Me.Eval("GenericField8").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Field 8 counterpart of the Field 7 show/hide button. It has its own ID,
    ''' MaskedGenericField8Button; its tooltip, style and client handler match the Field 7 button.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control417() As Global.System.Web.UI.WebControls.LinkButton
        Dim __ctrl As Global.System.Web.UI.WebControls.LinkButton
        __ctrl = New Global.System.Web.UI.WebControls.LinkButton()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "MaskedGenericField8Button"
        __ctrl.CssClass = "wordwrap"
        __ctrl.ToolTip = "Click to Show or Hide Password"
        __ctrl.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(__ctrl,Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim MaskedGenericField8ButtonLiteralControl As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control418
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(MaskedGenericField8ButtonLiteralControl)
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBinding__control417
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113121, 863, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Uses the same seven-field hiddenValues layout as Field 7, with the masked value and the
    ''' strength text computed from GenericField8. PasswordID, Title, UserName and Description come
    ''' from the same row, so those fields match the Field 7 button's. The button is omitted when
    ''' GenericField8 is empty.
    ''' </summary>
    Public Sub __DataBinding__control417(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.WebControls.LinkButton
        target = CType(sender,System.Web.UI.WebControls.LinkButton)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        CType(target,Global.System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), "", MaskPassword(Me.Eval("GenericField8").ToString), GetPasswordStrengthText2(Me.Eval("GenericField8").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture))
        target.Visible = CBool(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField8").ToString) = "", "false", "true"))
    End Sub
    
    ''' <summary>
    ''' Clipboard block for Field 8, with the same four static strings and three bound slots as the
    ''' Field 7 block.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control419() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(4, 3)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div id=""d_clip_container"" style=""display: ")
        __ctrl.SetStaticString(1, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <div class=""multiple"" id='")
        __ctrl.SetStaticString(2, "' clipValue="""" commandargument=""")
        __ctrl.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control419
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 113984, 650, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Follows the same slot rules as the Field 7 clipboard block. For the same row, the two
    ''' commandargument strings differ only in their first field, GenericField8Password here.
    ''' </summary>
    Public Sub __DataBind__control419(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim target As System.Web.UI.DataBoundLiteralControl
        target = CType(sender,System.Web.UI.DataBoundLiteralControl)
        Dim Container As Telerik.Web.UI.GridItem
        Container = CType(target.BindingContainer,Telerik.Web.UI.GridItem)
        target.SetDataBoundString(0, Global.System.Convert.ToString(IIf(Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.UI.DataBinder.Eval(Container.DataItem,"GenericField8").ToString) = "", "none", "block"), Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(1, Global.System.Convert.ToString(System.Web.HttpUtility.HtmlEncode(Me.Eval("PasswordID")), Global.System.Globalization.CultureInfo.CurrentCulture))
        target.SetDataBoundString(2, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField8Password", Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Title").ToString), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("Description").ToString), Me.Eval("PasswordID"), Global.System.Web.HttpUtility.HtmlEncode(Me.Eval("UserName").ToString)), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub
    
    ''' <summary>
    ''' Template body for the masked Field 8 column. It adds whitespace, the button and then the
    ''' clipboard block, in the same order as for Field 7.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control415(ByVal __ctrl As Global.System.Web.UI.Control)
        Dim LiteralControlGen8 As Global.System.Web.UI.LiteralControl = Me.__BuildControl__control416
        Dim MaskedGenericField8Button As Global.System.Web.UI.WebControls.LinkButton
        Dim LiteralControlGen8Password As Global.System.Web.UI.DataBoundLiteralControl
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl,Global.System.Web.UI.IParserAccessor)
        __parser.AddParsedSubObject(LiteralControlGen8)
        MaskedGenericField8Button = Me.__BuildControl__control417
        __parser.AddParsedSubObject(MaskedGenericField8Button)
        LiteralControlGen8Password = Me.__BuildControl__control419
        __parser.AddParsedSubObject(LiteralControlGen8Password)
    End Sub
    
    ''' <summary>
    ''' Masked Field 8 column. It shares DataField, sort and filter settings with the plain Field 8
    ''' column, and its UniqueName is GenericField8Password.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control414() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control415), Nothing)
        __ctrl.DataField = "GenericField8"
        __ctrl.UniqueName = "GenericField8Password"
        __ctrl.SortExpression = "GenericField8"
        __ctrl.HeaderText = "Field 8"
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = true
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Opening of the Field 8 launch link, laid out like the Field 7 one: an argument slot inside
    ''' MM_openBrWindow, followed by a display slot.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control422() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                         <a href=""javascript: MM_openBrWindow('")
        __ctrl.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        __ctrl.SetStaticString(2, ";"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        AddHandler __ctrl.DataBinding, AddressOf Me.__DataBind__control422
        Me.__PageInspector_SetTraceData(New Object() {__ctrl, Nothing, 115315, 289, false})
        Return __ctrl
    End Function
    
    ''' <summary>
    ''' Turns a raw field value into text that can sit inside MM_openBrWindow('...') within an href
    ''' attribute; both Field 7 launch-link handlers use it. Convert.ToString turns Nothing into an
    ''' empty string. The steps run innermost first: JavaScriptStringEncode escapes quotes,
    ''' backslashes and control characters; replacing % with %25 stops the javascript: URL's
    ''' percent-decoding from altering the text, so "a%20b" becomes "a%2520b" and decodes back to
    ''' "a%20b"; HtmlEncode then encodes the result for the attribute.
    ''' </summary>
    Private Shared Function LaunchUrlArgument(ByVal value As Object) As String
        Return Global.System.Web.HttpUtility.HtmlEncode(Global.System.Web.HttpUtility.JavaScriptStringEncode(Global.System.Convert.ToString(value, Global.System.Globalization.CultureInfo.CurrentCulture)).Replace("%", "%25"))
    End Function
    
End Class
End Namespace
