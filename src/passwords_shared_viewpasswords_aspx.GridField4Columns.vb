Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
  Inherits Global.passwords_Shared_viewpasswords

#Region "Field 4 Password Column"

  ''' <summary>
  ''' Runs when the Field 4 password LinkButton binds to its row. It packs seven ¿-separated values
  ''' into the hiddenValues attribute in a fixed order: PasswordID, HTML-encoded Title, an empty
  ''' slot, MaskPassword of the field, GetPasswordStrengthText2 of the field, HTML-encoded UserName
  ''' and HTML-encoded Description. An empty value still keeps its slot, so the separators stay in
  ''' place. For PasswordID 42, Title "Mail", UserName "bob" and an empty Description, the string
  ''' starts "42¿Mail¿¿" and ends "¿bob¿".
  ''' </summary>
  Public Sub __DataBinding__control337(ByVal sender As Object, ByVal e As EventArgs)
    Dim container As GridItem
    Dim button As LinkButton = CType(sender, LinkButton)
    container = CType(button.BindingContainer, GridItem)

    CType(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString), "", MaskPassword(Eval("GenericField4").ToString), GetPasswordStrengthText2(Eval("GenericField4").ToString), HttpUtility.HtmlEncode(Eval("UserName").ToString), HttpUtility.HtmlEncode(Eval("Description").ToString)), CultureInfo.CurrentCulture))
    ' CBool parses the strings "false" and "true". An empty field makes the button invisible, so
    ' it is left out of the HTML entirely rather than hidden by CSS. HtmlEncode keeps an empty
    ' string empty, and a database null reads as an empty string through ToString, so both cases
    ' hide the button.
    button.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField4").ToString) = "", "false", "true"))

  End Sub

  ''' <summary>
  ''' Builds the copy-to-clipboard markup that follows the password button. The control holds four
  ''' fixed strings and three bound slots, which render alternately: static 0, slot 0 (the display
  ''' value), static 1, slot 1 (the inner div id), static 2, slot 2 (commandargument), static 3. The
  ''' counts given to the constructor must cover every index used here and in
  ''' __DataBind__control339.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Function __BuildControl__control339() As DataBoundLiteralControl
    Dim literal As New DataBoundLiteralControl(4, 3)
    literal.TemplateControl = Me
    literal.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
    literal.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
    literal.SetStaticString(2, "' clipValue="""" commandargument=""")
    literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
    ' The three bound slots stay unset until the grid binds the row and this handler runs.
    AddHandler literal.DataBinding, AddressOf __DataBind__control339
    Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 91526, 650, False})
    Return literal
  End Function

  ''' <summary>
  ''' Fills the clipboard markup for one row. Bound slot 0 uses the same empty test as the password
  ''' button, so the copy control disappears together with the button.
  ''' </summary>
  Public Sub __DataBind__control339(ByVal sender As Object, ByVal e As EventArgs)
    Dim container As GridItem
    Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
    container = CType(literal.BindingContainer, GridItem)

    literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField4").ToString) = "", "none", "block"), CultureInfo.CurrentCulture))
    ' The inner div id is the HTML-encoded PasswordID, so for PasswordID 17 the tag renders as
    ' id='17'.
    literal.SetDataBoundString(1, Convert.ToString(HttpUtility.HtmlEncode(Eval("PasswordID")), CultureInfo.CurrentCulture))
    ' Five ¿-separated parts go into commandargument, and the first is the same text as this
    ' column's UniqueName. For PasswordID 17, Title "Mail", an empty Description and UserName
    ' "bob", the value is "GenericField4Password¿Mail¿¿17¿bob". PasswordID is formatted without
    ' HTML encoding, while the text values are encoded.
    literal.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField4Password", HttpUtility.HtmlEncode(Eval("Title").ToString), HttpUtility.HtmlEncode(Eval("Description").ToString), Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("UserName").ToString)), CultureInfo.CurrentCulture))

  End Sub

  ''' <summary>
  ''' Builds one password cell's children in render order: a leading literal, the password
  ''' LinkButton and then the clipboard markup. Each AddParsedSubObject call appends to the cell, so
  ''' changing the call order changes the HTML order.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Sub __BuildControl__control335(ByVal __ctrl As Control)
    Dim literal As LiteralControl = __BuildControl__control336()
    Dim button As LinkButton
    Dim boundLiteral As DataBoundLiteralControl
    Dim parser As IParserAccessor = __ctrl
    parser.AddParsedSubObject(literal)
    button = __BuildControl__control337()
    parser.AddParsedSubObject(button)
    boundLiteral = __BuildControl__control339()
    parser.AddParsedSubObject(boundLiteral)
  End Sub

  ''' <summary>
  ''' Defines the Field 4 password column. CompiledBindableTemplateBuilder calls
  ''' __BuildControl__control335 for each row, so every row gets its own controls bound to its own
  ''' data item. Sorting and filtering use the raw GenericField4 value, not the masked text shown in
  ''' the cell.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Function __BuildControl__control334() As GridTemplateColumn
    Dim column As New GridTemplateColumn
    column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control335), Nothing)
    column.DataField = "GenericField4"
    ' Four columns in this class bind GenericField4 under the header "Field 4". Only UniqueName
    ' tells them apart, so each one must stay distinct within the grid.
    column.UniqueName = "GenericField4Password"
    column.SortExpression = "GenericField4"
    column.HeaderText = "Field 4"
    column.DataType = GetType(System.String)
    column.AutoPostBackOnFilter = True
    ' Because AutoPostBackOnFilter is on, entered filter text posts back at once and is applied
    ' with Contains, without the user picking a function from the filter menu.
    column.CurrentFilterFunction = GridKnownFunction.Contains
    Return column
  End Function

#End Region

#Region "Field 4 URL Column"

  ''' <summary>
  ''' Builds the opening of the Field 4 launch link. Static 0 ends inside MM_openBrWindow(', so
  ''' bound slot 0 sits in a single-quoted script string, and static 1 opens the display style for
  ''' slot 1. The anchor stays open until the literal from __BuildControl__control344.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Function __BuildControl__control342() As DataBoundLiteralControl
    Dim literal As New DataBoundLiteralControl(3, 2)
    literal.TemplateControl = Me
    literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
    literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
    literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
    AddHandler literal.DataBinding, AddressOf __DataBind__control342
    Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 92785, 289, False})
    Return literal
  End Function

  Public Sub __DataBind__control342(ByVal sender As Object, ByVal e As EventArgs)
    Dim container As GridItem
    Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
    container = CType(literal.BindingContainer, GridItem)

    ' The raw value passes through ToScriptHrefArgument because it lands inside a script string
    ' inside a double-quoted href. Without encoding, a quote in the value would end the string
    ' early.
    literal.SetDataBoundString(0, ToScriptHrefArgument(Convert.ToString(Eval("GenericField4"), CultureInfo.CurrentCulture)))
    ' An empty field sets display to none, which hides the anchor and the icon inside it.
    ' __DataBinding__control345 shows the spacer image in exactly that case, so each row shows
    ' either the link or the spacer.
    literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField4").ToString) = "", "none", "block"), CultureInfo.CurrentCulture))

  End Sub

  ''' <summary>
  ''' Builds the link icon. ApplyStyleSheetSkin runs before the properties are set, so the explicit
  ''' ID, border, URL and style take precedence over any theme skin. The ImageUrl begins with "/",
  ''' so it resolves from the site root.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Function __BuildControl__control343() As System.Web.UI.WebControls.Image
    Dim image As New System.Web.UI.WebControls.Image
    image.TemplateControl = Me
    image.ApplyStyleSheetSkin(Me)
    image.ID = "LaunchURLImageGen4"
    image.BorderWidth = Unit.Pixel(0)
    image.ImageUrl = "/images/black-internet-16.png"
    CType(image, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
    AddHandler image.DataBinding, AddressOf __DataBinding__control343
    Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 93127, 257, False})
    Return image
  End Function

  Public Sub __DataBinding__control343(ByVal sender As Object, ByVal e As EventArgs)
    Dim container As GridItem
    Dim image As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
    container = CType(image.BindingContainer, GridItem)

    ' The tooltip is the HTML-encoded field value, set again on each bind.
    CType(image, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField4").ToString), CultureInfo.CurrentCulture))

  End Sub

  ''' <summary>
  ''' Closes the anchor opened by __BuildControl__control342. It must be added after the icon so
  ''' that the icon becomes the link's content.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Function __BuildControl__control344() As LiteralControl
    Dim literal As New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        ")
    literal.TemplateControl = Me
    Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93384, 89, True})
    Return literal
  End Function

  ''' <summary>
  ''' Builds the spacer shown in place of the link. Its "~/" URL is resolved against the application
  ''' root through TemplateControl.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Function __BuildControl__control345() As System.Web.UI.WebControls.Image
    Dim image As New System.Web.UI.WebControls.Image
    image.TemplateControl = Me
    image.ApplyStyleSheetSkin(Me)
    image.ID = "URLFillerGen4"
    image.BorderWidth = Unit.Pixel(0)
    image.ImageUrl = "~/images/spacer.gif"
    CType(image, IAttributeAccessor).SetAttribute("title", "")
    AddHandler image.DataBinding, AddressOf __DataBinding__control345
    Me.__PageInspector_SetTraceData(New Object() {image, Nothing, 93473, 248, False})
    Return image
  End Function

  Public Sub __DataBinding__control345(ByVal sender As Object, ByVal e As EventArgs)
    Dim container As GridItem
    Dim image As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
    container = CType(image.BindingContainer, GridItem)

    ' Visible only when the field is empty or null, the inverse of the display test in
    ' __DataBind__control342.
    image.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField4").ToString) = "", "True", "False"))

  End Sub

  <DebuggerNonUserCode()>
  Private Function __BuildControl__control346() As LiteralControl
    Dim literal As New LiteralControl(vbCrLf & "                                        ")
    literal.TemplateControl = Me
    Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 93721, 42, True})
    Return literal
  End Function

  ''' <summary>
  ''' Assembles the URL cell in this order: anchor opening, icon, anchor close, spacer and trailing
  ''' whitespace. Moving the icon after the closing literal would put it outside the link.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Sub __BuildControl__control341(ByVal __ctrl As Control)
    Dim anchorLiteral As DataBoundLiteralControl = __BuildControl__control342()
    Dim launchImage As System.Web.UI.WebControls.Image
    Dim closeLiteral As LiteralControl
    Dim fillerImage As System.Web.UI.WebControls.Image
    Dim endLiteral As LiteralControl
    Dim parser As IParserAccessor = __ctrl
    parser.AddParsedSubObject(anchorLiteral)
    launchImage = __BuildControl__control343()
    parser.AddParsedSubObject(launchImage)
    closeLiteral = __BuildControl__control344()
    parser.AddParsedSubObject(closeLiteral)
    fillerImage = __BuildControl__control345()
    parser.AddParsedSubObject(fillerImage)
    endLiteral = __BuildControl__control346()
    parser.AddParsedSubObject(endLiteral)
  End Sub

  ''' <summary>
  ''' Defines the Field 4 URL column. Its data, sort and filter settings match the password column,
  ''' but the header and cells are centred.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Function __BuildControl__control340() As GridTemplateColumn
    Dim column As New GridTemplateColumn
    column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control341), Nothing)
    column.DataField = "GenericField4"
    column.UniqueName = "GenericField4URL1"
    column.SortExpression = "GenericField4"
    column.HeaderText = "Field 4"
    column.DataType = GetType(System.String)
    column.AutoPostBackOnFilter = True
    column.CurrentFilterFunction = GridKnownFunction.Contains
    column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
    column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
    Return column
  End Function

#End Region

#Region "Field 4 Hyperlink Column"

  ''' <summary>
  ''' Builds the text-hyperlink variant, where the field value is both the script argument and the
  ''' visible link text. Static 2 closes the anchor, and there is no display slot, so the anchor is
  ''' rendered for every row.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Function __BuildControl__control349() As DataBoundLiteralControl
    Dim literal As New DataBoundLiteralControl(3, 2)
    literal.TemplateControl = Me
    literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
    literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
    literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
    AddHandler literal.DataBinding, AddressOf __DataBind__control349
    Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 94163, 471, False})
    Return literal
  End Function

  Public Sub __DataBind__control349(ByVal sender As Object, ByVal e As EventArgs)
    Dim container As GridItem
    Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
    container = CType(literal.BindingContainer, GridItem)

    literal.SetDataBoundString(0, ToScriptHrefArgument(Convert.ToString(Eval("GenericField4"), CultureInfo.CurrentCulture)))
    ' The link text is &nbsp; when the value is empty or null, so the anchor never renders empty.
    ' Otherwise it is the HTML-encoded value. The same value is therefore encoded twice: for the
    ' script in slot 0 and for HTML here.
    literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField4").ToString) Is DBNull.Value Or DataBinder.Eval(container.DataItem, "GenericField4").ToString = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField4"))), CultureInfo.CurrentCulture))

  End Sub

  <DebuggerNonUserCode()>
  Private Sub __BuildControl__control348(ByVal __ctrl As Control)
    Dim literal As DataBoundLiteralControl = __BuildControl__control349()
    Dim parser As IParserAccessor = __ctrl
    parser.AddParsedSubObject(literal)
  End Sub

  ''' <summary>
  ''' Defines the Field 4 hyperlink column, built per row by __BuildControl__control348, with the
  ''' same settings as the URL column but without centring.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Function __BuildControl__control347() As GridTemplateColumn
    Dim column As New GridTemplateColumn
    column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control348), Nothing)
    column.DataField = "GenericField4"
    column.UniqueName = "GenericField4URL2"
    column.SortExpression = "GenericField4"
    column.HeaderText = "Field 4"
    column.DataType = GetType(System.String)
    column.AutoPostBackOnFilter = True
    column.CurrentFilterFunction = GridKnownFunction.Contains
    Return column
  End Function

#End Region

  ''' <summary>
  ''' Encodes a value in three layers for a single-quoted script argument inside an href attribute.
  ''' JavaScriptStringEncode escapes quotes, backslashes and control characters. Each % then becomes
  ''' the script escape \x25, because a javascript: URL is percent-decoded before it runs.
  ''' HtmlAttributeEncode finally protects the surrounding attribute. For example, "a%41b" becomes
  ''' "a\x2541b", which the script reads back as "a%41b" rather than "aAb".
  ''' </summary>
  Private Shared Function ToScriptHrefArgument(ByVal value As String) As String
    Return HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(value).Replace("%", "\x25"))
  End Function

#Region "Field 4 Date Column"

  ''' <summary>
  ''' Defines the Field 4 date column, which reads GenericField4 as DateTime instead of text.
  ''' ConvertEmptyStringToNull treats an empty string as null. The column is fixed at 140 px in both
  ''' header and cells, with a 110 px filter box inside.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Function __BuildControl__control350() As GridDateTimeColumn
    Dim column As New GridDateTimeColumn
    column.DataField = "GenericField4"
    column.UniqueName = "GenericField4Date"
    column.SortExpression = "GenericField4"
    column.HeaderText = "Field 4"
    column.DataType = GetType(System.DateTime)
    column.ConvertEmptyStringToNull = True
    column.ItemStyle.Width = Unit.Pixel(140)
    column.HeaderStyle.Width = Unit.Pixel(140)
    column.FilterControlWidth = Unit.Pixel(110)
    column.AutoPostBackOnFilter = True
    column.CurrentFilterFunction = GridKnownFunction.Contains
    Return column
  End Function

#End Region

#Region "Field 5 Columns"

  ''' <summary>
  ''' Builds the plain-text Field 5 cell: one bound slot between two whitespace strings.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Function __BuildControl__control353() As DataBoundLiteralControl
    Dim literal As New DataBoundLiteralControl(2, 1)
    literal.TemplateControl = Me
    literal.SetStaticString(0, vbCrLf & "                                            ")
    literal.SetStaticString(1, vbCrLf & "                                        ")
    AddHandler literal.DataBinding, AddressOf __DataBind__control353
    Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 95555, 219, False})
    Return literal
  End Function

  Public Sub __DataBind__control353(ByVal sender As Object, ByVal e As EventArgs)
    Dim container As GridItem
    Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
    container = CType(literal.BindingContainer, GridItem)

    ' An empty value renders &nbsp;, so the cell never outputs nothing. Any other value is
    ' HTML-encoded. Encoding before the test does not change its result, since HtmlEncode keeps an
    ' empty string empty.
    literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField5").ToString) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField5").ToString)), CultureInfo.CurrentCulture))

  End Sub

  <DebuggerNonUserCode()>
  Private Sub __BuildControl__control352(ByVal __ctrl As Control)
    Dim literal As DataBoundLiteralControl = __BuildControl__control353()
    Dim parser As IParserAccessor = __ctrl
    parser.AddParsedSubObject(literal)
  End Sub

  ''' <summary>
  ''' Defines the plain Field 5 column, whose UniqueName is the data field name itself.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Function __BuildControl__control351() As GridTemplateColumn
    Dim column As New GridTemplateColumn
    column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control352), Nothing)
    column.DataField = "GenericField5"
    column.UniqueName = "GenericField5"
    column.SortExpression = "GenericField5"
    column.HeaderText = "Field 5"
    column.DataType = GetType(System.String)
    column.AutoPostBackOnFilter = True
    column.CurrentFilterFunction = GridKnownFunction.Contains
    Return column
  End Function

  <DebuggerNonUserCode()>
  Private Function __BuildControl__control356() As LiteralControl
    Dim literal As New LiteralControl(vbCrLf & "                                            ")
    literal.TemplateControl = Me
    Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 96221, 46, True})
    Return literal
  End Function

  ''' <summary>
  ''' Holds the masked text inside the Field 5 password button. Its one static slot is never set and
  ''' its one bound slot takes the text, so it renders only the MaskPassword result.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Function __BuildControl__control358() As DataBoundLiteralControl
    Dim literal As New DataBoundLiteralControl(1, 1)
    AddHandler literal.DataBinding, AddressOf __DataBind__control358
    Me.__PageInspector_SetTraceData(New Object() {literal, Nothing, 97062, 51, False})
    Return literal
  End Function

  Public Sub __DataBind__control358(ByVal sender As Object, ByVal e As EventArgs)
    Dim container As GridItem
    Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
    container = CType(literal.BindingContainer, GridItem)

    ' The button shows MaskPassword's result for GenericField5, never the stored value itself.
    literal.SetDataBoundString(0, Convert.ToString(MaskPassword(Eval("GenericField5").ToString), CultureInfo.CurrentCulture))

  End Sub

  ''' <summary>
  ''' Builds the Field 5 password button. OnClientClick ends with "return false;", so a click calls
  ''' initiateShowHidePassword with the button's id and current inner HTML and never posts the page
  ''' back. The masked literal is parsed in as the button's child, so after binding it becomes the
  ''' button's visible content.
  ''' </summary>
  <DebuggerNonUserCode()>
  Private Function __BuildControl__control357() As LinkButton
    Dim button As New LinkButton
    button.TemplateControl = Me
    button.ApplyStyleSheetSkin(Me)
    button.ID = "MaskedGenericField5Button"
    button.CssClass = "wordwrap"
    button.ToolTip = "Click to Show or Hide Password"
    button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
    CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
    Dim maskedLiteral As DataBoundLiteralControl = __BuildControl__control358()
    Dim parser As IParserAccessor = button
    parser.AddParsedSubObject(maskedLiteral)
    AddHandler button.DataBinding, AddressOf __DataBinding__control357
    Me.__PageInspector_SetTraceData(New Object() {button, Nothing, 96267, 863, False})
    Return button
  End Function

  ''' <summary>
  ''' Field 5 counterpart of __DataBinding__control337. It uses the same seven-slot hiddenValues
  ''' layout and the same rule that an empty field removes the button from the HTML.
  ''' </summary>
  Public Sub __DataBinding__control357(ByVal sender As Object, ByVal e As EventArgs)
    Dim container As GridItem
    Dim button As LinkButton = CType(sender, LinkButton)
    container = CType(button.BindingContainer, GridItem)

    CType(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Eval("PasswordID"), HttpUtility.HtmlEncode(Eval("Title").ToString), "", MaskPassword(Eval("GenericField5").ToString), GetPasswordStrengthText2(Eval("GenericField5").ToString), HttpUtility.HtmlEncode(Eval("UserName").ToString), HttpUtility.HtmlEncode(Eval("Description").ToString)), CultureInfo.CurrentCulture))
    button.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField5").ToString) = "", "false", "true"))

  End Sub

#End Region

End Class
End Namespace
