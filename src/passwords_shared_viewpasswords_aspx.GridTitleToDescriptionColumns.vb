Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    '''<summary>
    '''__BuildControl__control252 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control252() As Global.System.Web.UI.WebControls.ImageButton
        ' Builds the per-row permissions button for the Title column; its look is fixed here,
        ' while its command data, icon and visibility are set later by __DataBinding__control252
        ' when the grid row binds.
        Dim __ctrl As Global.System.Web.UI.WebControls.ImageButton


        __ctrl = New Global.System.Web.UI.WebControls.ImageButton()
        ' TemplateControl ties the button to this page so that app-relative image paths such as
        ' "~/images/..." set during binding resolve against the page's location.
        __ctrl.TemplateControl = Me
        ' The skin is applied before any property is assigned, so the explicit sizes, border and
        ' ID below override whatever the theme sets.
        __ctrl.ApplyStyleSheetSkin(Me)
        ' The ID is the same in every row; the grid row acts as the naming scope, and FindControl
        ' on a row can locate the button by this ID.
        __ctrl.ID = "IndividualPermissionsButton"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Clicking the button raises a Command event with this name that bubbles up through the
        ' grid row, carrying the CommandArgument built in __DataBinding__control252.
        __ctrl.CommandName = "ViewPermissions"
        ' Width and height match the 14-pixel icons used by the other images in these columns,
        ' keeping the icons on one line with the text.
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(14R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(14R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' SetAttribute through IAttributeAccessor writes these values verbatim as HTML attributes,
        ' so the browser shows the title as a hover tooltip.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("title", "Click to view Individual Permissions for the Password")
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("Style", "vertical-align: middle;")
        ' The DataBinding handler is what fills in the row-specific values; until the grid
        ' data-binds the row, the button has no command argument, no image and its default
        ' visibility.
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control252)
        ' Registers the new control through __PageInspector_SetTraceData with fixed arguments; the
        ' same call closes nearly every builder in this class.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 67623, 879, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control252 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control252(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        ' Runs once per grid row when that row data-binds, turning the row's fields into the
        ' button's command payload, icon and visibility.
        Dim container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.ImageButton

        target = CType(sender, Global.System.Web.UI.WebControls.ImageButton)
        ' The cast requires the button to sit inside a Telerik grid row; placed anywhere else,
        ' BindingContainer is not a GridItem and the cast throws InvalidCastException.
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        ' Packs six fields in fixed order, separated by "¿": PasswordID, PasswordListID, Title,
        ' PasswordList, LinkID, Permissions. For example, IDs 12 and 3 with title "Mail" give
        ' "12¿3¿Mail¿...". That order is what a reader of the ViewPermissions command relies on,
        ' and a field that itself holds "¿" would shift every later position.
        target.CommandArgument = Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}", Eval("PasswordID"), Eval("PasswordListID"), Eval("Title"), Eval("PasswordList"), Eval("LinkID"), Eval("Permissions")), Global.System.Globalization.CultureInfo.CurrentCulture)
        ' A DBNull PasswordACLID turns into an empty string through ToString, which selects the
        ' spacer image; any other value selects the user-accounts icon. Because IIf evaluates both
        ' branches, both paths are always computed before the choice is made.
        target.ImageUrl = Global.System.Convert.ToString(Microsoft.VisualBasic.IIf(DataBinder.Eval(container.DataItem, "PasswordACLID").ToString() = "", "~/images/spacer.gif", "~/images/black-user-accounts-16.png"), Global.System.Globalization.CultureInfo.CurrentCulture)
        ' The hiddenValues attribute carries PasswordID, the HTML-encoded Title and
        ' PasswordListID, joined by "¿". The Title is encoded here because it lands inside an HTML
        ' attribute, unlike the CommandArgument, which stays on the server side of the postback.
        CType(target, Global.System.Web.UI.IAttributeAccessor).SetAttribute("hiddenValues", Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}", Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("Title")), Eval("PasswordListID")), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' This uses the same PasswordACLID test as the image choice. A row without an ACL entry
        ' gets the spacer URL but is not rendered at all; the string "false" or "true" returned by
        ' IIf is converted to Boolean when it is assigned to Visible.
        target.Visible = Microsoft.VisualBasic.IIf(DataBinder.Eval(container.DataItem, "PasswordACLID").ToString() = "", "false", "true")
    End Sub

    '''<summary>
    '''__BuildControl__control253 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control253() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl


        ' The literal closes the div that contains the Title column's icons and restores the
        ' surrounding markup's line breaks and indentation; it must be the last child so that the
        ' div wraps all earlier controls.
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                      " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 68502, 130, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control237 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control237(ByVal __ctrl As Global.System.Web.UI.Control)

        ' Children are attached through IParserAccessor in exactly the order they appear here.
        ' That order is the rendered HTML order, so literals holding opening or closing tags must
        ' stay between the controls they wrap.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        ' The builder methods each return a fresh control, and this template method runs once per
        ' row, so every row gets its own copies rather than shared instances.
        __ctrl1 = Me.__BuildControl__control238

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.LinkButton
        __ctrl2 = Me.__BuildControl__control239

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control241

        __parser.AddParsedSubObject(__ctrl3)

        Dim __ctrl4 As Global.System.Web.UI.WebControls.Image
        __ctrl4 = Me.__BuildControl__control242

        __parser.AddParsedSubObject(__ctrl4)

        Dim __ctrl5 As Global.System.Web.UI.LiteralControl
        __ctrl5 = Me.__BuildControl__control243

        __parser.AddParsedSubObject(__ctrl5)

        Dim __ctrl6 As Global.Telerik.Web.UI.RadToolTip
        ' The Telerik tooltip is placed between the two images, so it renders in that spot of each
        ' row's cell.
        __ctrl6 = Me.__BuildControl__control244

        __parser.AddParsedSubObject(__ctrl6)

        Dim __ctrl7 As Global.System.Web.UI.LiteralControl
        __ctrl7 = Me.__BuildControl__control245

        __parser.AddParsedSubObject(__ctrl7)

        Dim __ctrl8 As Global.System.Web.UI.WebControls.Image
        __ctrl8 = Me.__BuildControl__control246

        __parser.AddParsedSubObject(__ctrl8)

        Dim __ctrl9 As Global.System.Web.UI.LiteralControl
        __ctrl9 = Me.__BuildControl__control247

        __parser.AddParsedSubObject(__ctrl9)

        Dim __ctrl10 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl10 = Me.__BuildControl__control248

        __parser.AddParsedSubObject(__ctrl10)

        Dim __ctrl11 As Global.System.Web.UI.LiteralControl
        __ctrl11 = Me.__BuildControl__control249

        __parser.AddParsedSubObject(__ctrl11)

        Dim __ctrl12 As Global.System.Web.UI.WebControls.ImageButton
        __ctrl12 = Me.__BuildControl__control250

        __parser.AddParsedSubObject(__ctrl12)

        Dim __ctrl13 As Global.System.Web.UI.LiteralControl
        __ctrl13 = Me.__BuildControl__control251

        __parser.AddParsedSubObject(__ctrl13)

        Dim __ctrl14 As Global.System.Web.UI.WebControls.ImageButton
        ' The permissions button built by __BuildControl__control252 is added just before the
        ' closing literal, so it renders as the last control inside the Title cell's div.
        __ctrl14 = Me.__BuildControl__control252

        __parser.AddParsedSubObject(__ctrl14)

        Dim __ctrl15 As Global.System.Web.UI.LiteralControl
        __ctrl15 = Me.__BuildControl__control253

        ' This closing literal must stay last; moving it earlier would leave later controls
        ' outside the div it closes.
        __parser.AddParsedSubObject(__ctrl15)

    End Sub

    '''<summary>
    '''__BuildControl__control236 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control236() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Defines the grid's Title column. Its cells are rendered by the template in
        ' __BuildControl__control237, while sorting and filtering act on the Title data field.
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn


        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        ' The template builder calls __BuildControl__control237 to populate each row's cell.
        ' Passing Nothing as the value-extraction method means no values are read back from the
        ' template on postback.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control237), Nothing)
        ' DataField is what the grid's filter and export work on, independent of what the template
        ' actually renders.
        __ctrl.DataField = "Title"
        __ctrl.UniqueName = "Title"
        __ctrl.SortExpression = "Title"
        __ctrl.HeaderText = "Title"
        ' Declaring the column as String lets the grid offer text filter functions such as
        ' Contains for it.
        __ctrl.DataType = GetType(String)
        ' With AutoPostBackOnFilter set, typing in the column's filter box and leaving it posts
        ' back and applies the filter immediately, with no separate filter menu choice.
        __ctrl.AutoPostBackOnFilter = True
        ' Contains matches rows whose Title includes the typed text anywhere; for example, "mail"
        ' matches "Webmail Admin".
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control256 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control256() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl


        ' Opens the Domain or Host cell with a line break and indentation before the icon; it
        ' holds layout whitespace only.
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 69074, 46, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control257 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control257() As Global.System.Web.UI.WebControls.Image
        Dim __ctrl As Global.System.Web.UI.WebControls.Image


        ' Creates the icon that marks a row as either an Active Directory domain or a host; which
        ' icon it shows is decided in __DataBinding__control257.
        __ctrl = New Global.System.Web.UI.WebControls.Image()
        __ctrl.TemplateControl = Me
        __ctrl.ApplyStyleSheetSkin(Me)
        ' As with the other template controls, this ID repeats in every row and is unique only
        ' within its row's naming scope.
        __ctrl.ID = "DomainHostImage"
        __ctrl.BorderWidth = New Global.System.Web.UI.WebControls.Unit(0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Width = New Global.System.Web.UI.WebControls.Unit(14R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        __ctrl.Height = New Global.System.Web.UI.WebControls.Unit(14R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        ' Top alignment keeps the 14-pixel icon level with the first line of the domain or host
        ' text that follows it.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "vertical-align: top;")
        ' The icon URL and visibility are only known once the row's data item is available, so
        ' they are set in the DataBinding handler instead of here.
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control257)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 69120, 497, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control257 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control257(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.WebControls.Image

        target = CType(sender, Global.System.Web.UI.WebControls.Image)
        ' As in the other handlers, the grid row is taken from BindingContainer so the row's
        ' DataItem can be read directly by field name.
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        ' A non-empty ADDomainID selects the Active Directory icon; an empty or DBNull one selects
        ' the hosts icon. HTML-encoding does not change whether a string is empty, so the test
        ' works the same as on the raw value.
        target.ImageUrl = Global.System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ADDomainID").ToString()) = "", "~/images/black-hosts-16.png", "~/images/black-active-directory-16.png"), Global.System.Globalization.CultureInfo.CurrentCulture)
        ' The icon shows only when DomainOrHost has text. For example, ADDomainID null with
        ' DomainOrHost "srv01" shows the hosts icon, while an empty DomainOrHost hides the icon
        ' whatever ADDomainID holds.
        target.Visible = Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "DomainOrHost").ToString()) = "", "false", "true")
    End Sub

    '''<summary>
    '''__BuildControl__control258 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control258() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl


        ' A DataBoundLiteralControl(2, 1) renders static string 0, then bound string 0, then
        ' static string 1. This lets the domain text and the closing div render as one literal
        ' without a separate child control.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        ' The second static string closes the div around the icon and text; it renders after the
        ' bound text.
        __ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        ' The bound text slot stays empty until __DataBind__control258 runs for the row.
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control258)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 69617, 221, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control258 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control258(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        ' Fills the single bound slot of the Domain or Host literal with the row's text.
        Dim container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        ' An empty DomainOrHost renders "&nbsp;" so the cell does not collapse; otherwise the
        ' value is HTML-encoded. For example, "a<b" is written as "a&lt;b". Because IIf evaluates
        ' both branches, Eval("DomainOrHost").ToString() runs for every row, even when the field
        ' is empty.
        target.SetDataBoundString(0, Global.System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "DomainOrHost").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("DomainOrHost").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control255 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control255(ByVal __ctrl As Global.System.Web.UI.Control)

        ' The order is whitespace, then the icon, then the bound text with its closing div; this
        ' gives an icon-then-text layout.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control256

        __parser.AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As Global.System.Web.UI.WebControls.Image
        __ctrl2 = Me.__BuildControl__control257

        __parser.AddParsedSubObject(__ctrl2)

        ' The data-bound literal must come after the icon, because its second static string closes
        ' the div that the icon sits in.
        Dim __ctrl3 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl3 = Me.__BuildControl__control258

        __parser.AddParsedSubObject(__ctrl3)

    End Sub

    '''<summary>
    '''__BuildControl__control254 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control254() As Global.Telerik.Web.UI.GridTemplateColumn
        ' Defines the Domain or Host column, with left-aligned header and cells, and filtering on
        ' DomainOrHost with Contains.
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn


        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        ' Each row's cell is filled by __BuildControl__control255, with no value extraction on
        ' postback.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control255), Nothing)
        ' UniqueName is the key used to look up this column in the grid's column collection, for
        ' example from code that hides or reads the column.
        __ctrl.UniqueName = "DomainOrHost"
        __ctrl.DataField = "DomainOrHost"
        __ctrl.SortExpression = "DomainOrHost"
        __ctrl.HeaderText = "Domain or Host"
        ' Header and item alignment are both set to Left so the header text lines up with the icon
        ' and text below it.
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control261 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control261() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl


        ' Leading whitespace for the User Name cell, placed before the UserNameWrapper div.
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 70359, 46, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control263 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control263() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl


        ' Renders an opening floated div, then the user name, then the closing div. The 16-pixel
        ' right margin keeps the copy element that follows from touching the name.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            <div style=""margin-right: 16px; float: left;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                ")
        ' Closes the floated name div and adds blank lines before the copy container that follows
        ' in UserNameWrapper.
        __ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ' The user name text is supplied per row by __DataBind__control263.
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control263)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 70467, 305, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control263 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control263(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        Dim container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        ' An empty or DBNull UserName renders "&nbsp;" so the floated div keeps its height;
        ' otherwise the name is HTML-encoded before it is placed into the markup.
        target.SetDataBoundString(0, Global.System.Convert.ToString(Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "UserName").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control265 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control265() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl


        ' Three static strings around two bound slots render as static0, bound0, static1, bound1,
        ' static2. This builds a div whose id attribute is bound slot 0 and whose commandargument
        ' attribute is bound slot 1.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(3, 2)
        ' The string is split across two source lines only for length; the rendered class value is
        ' "multiple".
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    <div class=""multip" &
                "le"" style=""margin-top: 2px;"" id=""")
        ' clipValue is written as an empty attribute, and the commandargument attribute opens
        ' directly after the id value closes.
        __ctrl.SetStaticString(1, """ clipValue="""" commandargument=""")
        ' Ends the opening tag with a hover title. No closing tag is emitted here, so the div is
        ' left open in this literal.
        __ctrl.SetStaticString(2, """ title=""Copy UserName to clipboard"">")
        ' Both bound slots are filled by __DataBind__control265 when the row binds.
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control265)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 71042, 447, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control265 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control265(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        ' Fills the copy element's id and commandargument from the current row.
        Dim container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        ' The id attribute is set to the result of Passwordstate.Crypto.XOREncryption, called with
        ' a fixed key and the row's UserName, so the id varies with each row's user name.
        target.SetDataBoundString(0, Global.System.Convert.ToString(Passwordstate.Crypto.XOREncryption("9119", Eval("UserName").ToString()), Global.System.Globalization.CultureInfo.CurrentCulture))
        ' The commandargument joins five fields with "¿": the literal "UserName", the encoded
        ' Title, the encoded Description, PasswordID and the encoded UserName. The first field
        ' names which value this element copies. For example, title "Mail" and user "bob" with ID
        ' 7 gives "UserName¿Mail¿...¿7¿bob".
        target.SetDataBoundString(1, Global.System.Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "UserName", System.Web.HttpUtility.HtmlEncode(Eval("Title").ToString()), System.Web.HttpUtility.HtmlEncode(Eval("Description").ToString()), Eval("PasswordID"), System.Web.HttpUtility.HtmlEncode(Eval("UserName").ToString())), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control264 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control264() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __parser As Global.System.Web.UI.IParserAccessor

        ' A server-side HtmlGenericControl is used instead of plain markup so that its Visible
        ' property can be switched per row during data binding.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.ID = "d_clip_container"

        ' The data-bound literal is this div's only child, so hiding the div also removes the copy
        ' element inside it.
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control265()
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        ' Visibility is decided in __DataBinding__control264. Its child literal still binds for
        ' the row, but nothing from a hidden div is rendered.
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBinding__control264)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 70872, 660, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBinding__control264 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBinding__control264(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        ' Hides the copy container for rows that have no user name to copy.
        Dim container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        target = CType(sender, Global.System.Web.UI.HtmlControls.HtmlGenericControl)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        ' An empty or DBNull UserName yields the string "false", which is converted to Boolean for
        ' Visible, so rows with a blank user name show only the "&nbsp;" placeholder and no copy
        ' element.
        target.Visible = Microsoft.VisualBasic.IIf(System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "UserName").ToString()) = "", "false", "true")
    End Sub

    '''<summary>
    '''__BuildControl__control266 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control266() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl


        ' Trailing whitespace placed after the copy container inside UserNameWrapper.
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 71532, 46, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control262 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control262() As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlGenericControl

        Dim __parser As Global.System.Web.UI.IParserAccessor

        ' The wrapper is a server-side div, so its children are added as parsed sub-objects
        ' instead of being written as raw HTML.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlGenericControl("div")
        __ctrl.TemplateControl = Me
        __ctrl.ID = "UserNameWrapper"
        ' Full width lets the floated name div and the copy container share one line across the
        ' cell.
        CType(__ctrl, Global.System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")

        ' The name literal goes first so that its float places the name to the left of the copy
        ' container.
        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control263()
        __parser = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        __parser.AddParsedSubObject(__ctrl1)

        ' __BuildControl__control264 returns the container whose visibility depends on UserName.
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControl__control264

        __parser.AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control266

        __parser.AddParsedSubObject(__ctrl3)

        ' The wrapper is registered only after all its children are attached, the same way as the
        ' other builders.
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 70405, 1179, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control267 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control267() As Global.System.Web.UI.LiteralControl
        Dim __ctrl As Global.System.Web.UI.LiteralControl


        ' Closes a div that is opened before this template's content, then restores the
        ' indentation of the surrounding markup.
        __ctrl = New Global.System.Web.UI.LiteralControl(Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        __ctrl.TemplateControl = Me
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 71584, 94, True)
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control260 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control260(ByVal __ctrl As Global.System.Web.UI.Control)

        ' The cell holds whitespace, then the UserNameWrapper div, then this closing literal, in
        ' that order.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.LiteralControl
        __ctrl1 = Me.__BuildControl__control261

        __parser.AddParsedSubObject(__ctrl1)

        ' __BuildControl__control262 builds the wrapper together with all its children, so only
        ' three top-level children are added to the cell.
        Dim __ctrl2 As Global.System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl2 = Me.__BuildControl__control262

        __parser.AddParsedSubObject(__ctrl2)

        ' This literal must stay last because it closes the markup opened before the wrapper.
        Dim __ctrl3 As Global.System.Web.UI.LiteralControl
        __ctrl3 = Me.__BuildControl__control267

        __parser.AddParsedSubObject(__ctrl3)

    End Sub

    '''<summary>
    '''__BuildControl__control259 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control259() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn


        ' Defines the User Name column. Its cells show the name with a copy element, and sorting
        ' and filtering act on UserName.
        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        ' __BuildControl__control260 populates each row's cell, with no value extraction on
        ' postback.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control260), Nothing)
        __ctrl.UniqueName = "UserName"
        __ctrl.DataField = "UserName"
        __ctrl.SortExpression = "UserName"
        ' The header reads "User Name" while sorting and filtering use the UserName field set
        ' above.
        __ctrl.HeaderText = "User Name"
        __ctrl.HeaderStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        __ctrl.ItemStyle.HorizontalAlign = Global.System.Web.UI.WebControls.HorizontalAlign.Left
        ' Typing in the filter box posts back and keeps the rows whose UserName contains the text.
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control270 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control270() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl


        ' The bound slot sits between two whitespace strings, so the cell renders only the
        ' description text with line breaks around it.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        ' The second static string begins with spaces before its line break, keeping the closing
        ' indentation of the template.
        __ctrl.SetStaticString(1, "                                            " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        ' The description text is supplied per row by __DataBind__control270.
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control270)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 72071, 310, False)
        Return __ctrl
    End Function

    '''<summary>
    '''__DataBind__control270 method.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    Public Sub __DataBind__control270(ByVal sender As Object, ByVal e As Global.System.EventArgs)

        ' Writes the row's Description, or a non-breaking space, into the cell.
        Dim container As Telerik.Web.UI.GridItem
        Dim target As Global.System.Web.UI.DataBoundLiteralControl

        target = CType(sender, Global.System.Web.UI.DataBoundLiteralControl)
        container = CType(target.BindingContainer, Telerik.Web.UI.GridItem)

        ' A DBNull Description becomes an empty string through ToString and renders "&nbsp;".
        ' Otherwise Eval("Description") is HTML-encoded; for example, "R&D box" becomes "R&amp;D
        ' box".
        target.SetDataBoundString(0, Global.System.Convert.ToString(Microsoft.VisualBasic.IIf((System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Description").ToString()) Is DBNull.Value) Or System.Web.HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "Description").ToString()) = "", "&nbsp;", System.Web.HttpUtility.HtmlEncode(Eval("Description"))), Global.System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    '''<summary>
    '''__BuildControl__control269 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub __BuildControl__control269(ByVal __ctrl As Global.System.Web.UI.Control)

        ' The Description cell has a single child, the data-bound literal built by
        ' __BuildControl__control270.
        Dim __parser As Global.System.Web.UI.IParserAccessor = CType(__ctrl, Global.System.Web.UI.IParserAccessor)

        Dim __ctrl1 As Global.System.Web.UI.DataBoundLiteralControl
        __ctrl1 = Me.__BuildControl__control270

        __parser.AddParsedSubObject(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control268 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control268() As Global.Telerik.Web.UI.GridTemplateColumn
        Dim __ctrl As Global.Telerik.Web.UI.GridTemplateColumn


        __ctrl = New Global.Telerik.Web.UI.GridTemplateColumn()
        ' __BuildControl__control269 populates each row's Description cell, with no value
        ' extraction on postback.
        __ctrl.ItemTemplate = New Global.System.Web.UI.CompiledBindableTemplateBuilder(New Global.System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control269), Nothing)
        __ctrl.DataField = "Description"
        __ctrl.UniqueName = "Description"
        __ctrl.SortExpression = "Description"
        __ctrl.HeaderText = "Description"
        ' A String data type lets the Contains filter apply to Description text, as it does for
        ' the Title column.
        __ctrl.DataType = GetType(String)
        __ctrl.AutoPostBackOnFilter = True
        __ctrl.CurrentFilterFunction = Global.Telerik.Web.UI.GridKnownFunction.Contains
        Return __ctrl
    End Function

    '''<summary>
    '''__BuildControl__control273 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function __BuildControl__control273() As Global.System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As Global.System.Web.UI.DataBoundLiteralControl


        ' Like the other (2, 1) literals, this renders whitespace, one bound value, then
        ' whitespace.
        __ctrl = New Global.System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            ")
        __ctrl.SetStaticString(1, Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        ")
        ' The bound slot is filled by __DataBind__control273 when the row data-binds; until then
        ' it renders only the two whitespace strings.
        AddHandler __ctrl.DataBinding, New Global.System.EventHandler(AddressOf Me.__DataBind__control273)
        Me.__PageInspector_SetTraceData(__ctrl, Nothing, 72864, 219, False)
        Return __ctrl
    End Function

End Class
End Namespace
