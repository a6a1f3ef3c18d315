Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

#Region "  GenericField3 Password Column "

    ''' <summary>
    ''' Builds Telerik grid columns that show each row's GenericField3 value in four alternative
    ''' ways: a show/hide link with a clipboard div, a launch-icon link, a text hyperlink and a date
    ''' column. It also builds a plain GenericField4 text column and the link button for a
    ''' GenericField4 show/hide link. Each column method gives its ItemTemplate a builder method,
    ''' which adds child controls to the cell container through IParserAccessor in markup order.
    ''' Children that need row data carry DataBinding handlers, which fill slots between fixed
    ''' markup strings when the grid binds a row. Whether GenericField3 is empty decides which
    ''' pieces are visible. The GenericField3 columns share DataField, SortExpression and
    ''' HeaderText, so only UniqueName tells them apart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control317() As LinkButton
        Dim maskedButton As New LinkButton()
        maskedButton.TemplateControl = Me
        ' The skin is applied before the explicit ID, CssClass, ToolTip and Style below, so those
        ' assignments override anything the stylesheet skin sets.
        maskedButton.ApplyStyleSheetSkin(Me)
        maskedButton.ID = "MaskedGenericField3Button"
        maskedButton.CssClass = "wordwrap"
        maskedButton.ToolTip = "Click to Show or Hide Password"
        ' The trailing "return false" cancels the link's default action, so a click only runs
        ' initiateShowHidePassword with the link's client id and rendered inner HTML and never
        ' posts back.
        maskedButton.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(maskedButton, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        Dim maskedText As DataBoundLiteralControl = __BuildControl__control318()
        ' A DataBoundLiteralControl is not a LiteralControl, so LinkButton keeps it as a child
        ' control instead of copying it into Text; the child's bound text is therefore what
        ' renders inside the link and becomes its innerHTML.
        Dim parser As IParserAccessor = maskedButton
        parser.AddParsedSubObject(maskedText)
        ' Control.DataBind raises the button's own DataBinding before binding its children, so
        ' hiddenValues and Visible are set before the inner text is bound.
        AddHandler maskedButton.DataBinding, AddressOf __DataBinding__control317
        Me.__PageInspector_SetTraceData(New Object() {maskedButton, Nothing, 85060, 862, False})
        Return maskedButton
    End Function

    ''' <summary>
    ''' Runs once per grid row and attaches the row's values to the link as one separator-joined
    ''' attribute, then hides the link when the field is empty.
    ''' </summary>
    Public Sub __DataBinding__control317(ByVal sender As Object, ByVal e As EventArgs)
        Dim maskedButton As LinkButton = CType(sender, LinkButton)
        ' The cast assumes the template was instantiated inside a grid item; any other binding
        ' container throws InvalidCastException.
        Dim gridRow As GridItem = CType(maskedButton.BindingContainer, GridItem)
        ' Seven fields joined by ¿: PasswordID, encoded Title, an empty string, MaskPassword of
        ' the raw GenericField3, GetPasswordStrengthText2 of the raw GenericField3, encoded
        ' UserName and encoded Description. For example, ID 42, Title "Mail", UserName "bob" and
        ' Description "x" give "42¿Mail¿¿…¿…¿bob¿x". Title, UserName and Description are encoded;
        ' the two computed fields are not.
        CType(maskedButton, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField3").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField3").ToString()), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), CultureInfo.CurrentCulture))
        ' HtmlEncode returns empty only for empty input, so this tests the raw value. An empty
        ' string or DBNull (whose ToString is empty) yields "false", which CBool turns into False
        ' and hides the link. A non-empty value yields "true".
        maskedButton.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(gridRow.DataItem, "GenericField3").ToString()) = "", "false", "true"))
    End Sub

    ''' <summary>
    ''' Four static strings and three data-bound strings render interleaved (static 0, bound 0,
    ''' static 1, bound 1, and so on). The result is an outer div whose display style is bound,
    ''' holding an inner div whose id and commandargument are bound.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control319() As DataBoundLiteralControl
        Dim clipContainer As New DataBoundLiteralControl(4, 3)
        clipContainer.TemplateControl = Me
        clipContainer.SetStaticString(0, vbCrLf & "                                            <div id=""d_clip_container"" style=""display: ")
        clipContainer.SetStaticString(1, ";"">" & vbCrLf & "                                                <div class=""multiple"" id='")
        clipContainer.SetStaticString(2, "' clipValue="""" commandargument=""")
        clipContainer.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & "                                            </div>" & vbCrLf & "                                        ")
        ' The bound slots stay unfilled until this handler runs during the row's data binding.
        AddHandler clipContainer.DataBinding, AddressOf __DataBind__control319
        Me.__PageInspector_SetTraceData(New Object() {clipContainer, Nothing, 85922, 650, False})
        Return clipContainer
    End Function

    ''' <summary>
    ''' Fills the three slots of the clipboard markup from the current row.
    ''' </summary>
    Public Sub __DataBind__control319(ByVal sender As Object, ByVal e As EventArgs)
        Dim clipContainer As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim gridRow As GridItem = CType(clipContainer.BindingContainer, GridItem)
        ' An empty GenericField3 renders "display: none;", hiding the copy-to-clipboard div; any
        ' other value renders "display: block;".
        clipContainer.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(gridRow.DataItem, "GenericField3").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
        ' The inner div's id becomes the row's PasswordID, so PasswordID 42 renders id='42'.
        clipContainer.SetDataBoundString(1, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("PasswordID")), CultureInfo.CurrentCulture))
        ' The commandargument starts with "GenericField3Password", the same text as this column's
        ' UniqueName, followed by encoded Title, encoded Description, PasswordID and encoded
        ' UserName, all joined by ¿.
        clipContainer.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField3Password", HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Adds the leading text, the masked link button and the clipboard markup to the cell in that
    ''' order; the add order is the render order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control315(ByVal container As Control)
        Dim leadingText As LiteralControl = __BuildControl__control316()
        Dim maskedButton As LinkButton
        Dim clipContainer As DataBoundLiteralControl
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(leadingText)
        maskedButton = __BuildControl__control317()
        parser.AddParsedSubObject(maskedButton)
        clipContainer = __BuildControl__control319()
        parser.AddParsedSubObject(clipContainer)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control314() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        ' The template is built by calling __BuildControl__control315 for each cell. Passing
        ' Nothing as the second argument registers no method for extracting values back out of the
        ' template.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control315), Nothing)
        column.DataField = "GenericField3"
        column.UniqueName = "GenericField3Password"
        column.SortExpression = "GenericField3"
        column.HeaderText = "Field 3"
        column.DataType = GetType(String)
        ' With AutoPostBackOnFilter, editing the filter box posts back and applies Contains, a
        ' substring match against GenericField3.
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

#End Region

#Region "  GenericField3 URL Columns "

    ''' <summary>
    ''' Opens an anchor whose href calls MM_openBrWindow with the field value and whose display
    ''' style is bound. The anchor is closed later by a separate literal, so everything added
    ''' between the two sits inside the link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control322() As DataBoundLiteralControl
        Dim linkStart As New DataBoundLiteralControl(3, 2)
        linkStart.TemplateControl = Me
        linkStart.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        ' The onmouseover handler blanks the window status text and returns true.
        linkStart.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        linkStart.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
        AddHandler linkStart.DataBinding, AddressOf __DataBind__control322
        Me.__PageInspector_SetTraceData(New Object() {linkStart, Nothing, 87181, 289, False})
        Return linkStart
    End Function

    ''' <summary>
    ''' Fills the anchor's script argument and its visibility from the current row.
    ''' </summary>
    Public Sub __DataBind__control322(ByVal sender As Object, ByVal e As EventArgs)
        Dim linkStart As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim gridRow As GridItem = CType(linkStart.BindingContainer, GridItem)
        ' The value lands inside a single-quoted JavaScript string within an href attribute, so it
        ' goes through EncodeForScriptHref rather than HtmlEncode.
        linkStart.SetDataBoundString(0, EncodeForScriptHref(Me.Eval("GenericField3")))
        ' Same emptiness test as the password column: empty gives "none" and hides the whole
        ' anchor together with the icon inside it.
        linkStart.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(gridRow.DataItem, "GenericField3").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' The icon placed inside the anchor; its tooltip is set per row during binding.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control323() As Image
        Dim launchImage As New Image()
        launchImage.TemplateControl = Me
        launchImage.ApplyStyleSheetSkin(Me)
        launchImage.ID = "LaunchURLImageGen3"
        ' A zero-pixel border keeps the image inside the link from showing a link border.
        launchImage.BorderWidth = New Unit(0.0, UnitType.Pixel)
        launchImage.ImageUrl = "/images/black-internet-16.png"
        CType(launchImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler launchImage.DataBinding, AddressOf __DataBinding__control323
        Me.__PageInspector_SetTraceData(New Object() {launchImage, Nothing, 87523, 257, False})
        Return launchImage
    End Function

    Public Sub __DataBinding__control323(ByVal sender As Object, ByVal e As EventArgs)
        Dim launchImage As Image = CType(sender, Image)
        Dim gridRow As GridItem = CType(launchImage.BindingContainer, GridItem)
        ' The tooltip shows the HTML-encoded field value, so hovering the icon reveals the target
        ' before it is clicked.
        CType(launchImage, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(gridRow.DataItem, "GenericField3").ToString()), CultureInfo.CurrentCulture))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control324() As LiteralControl
        ' Closes the anchor opened by __BuildControl__control322; it has no data and needs no
        ' binding handler.
        Dim linkEnd As New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        ")
        linkEnd.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {linkEnd, Nothing, 87780, 89, True})
        Return linkEnd
    End Function

    ''' <summary>
    ''' A spacer image rendered after the anchor closes, used only when the field is empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control325() As Image
        Dim fillerImage As New Image()
        fillerImage.TemplateControl = Me
        fillerImage.ApplyStyleSheetSkin(Me)
        fillerImage.ID = "URLFillerGen3"
        fillerImage.BorderWidth = New Unit(0.0, UnitType.Pixel)
        ' The "~/" path is resolved against the application root through the TemplateControl set
        ' above.
        fillerImage.ImageUrl = "~/images/spacer.gif"
        CType(fillerImage, IAttributeAccessor).SetAttribute("title", "")
        AddHandler fillerImage.DataBinding, AddressOf __DataBinding__control325
        Me.__PageInspector_SetTraceData(New Object() {fillerImage, Nothing, 87869, 248, False})
        Return fillerImage
    End Function

    Public Sub __DataBinding__control325(ByVal sender As Object, ByVal e As EventArgs)
        Dim fillerImage As Image = CType(sender, Image)
        Dim gridRow As GridItem = CType(fillerImage.BindingContainer, GridItem)
        ' This is the reverse of the anchor's test. An empty value gives "True" and shows the
        ' spacer, while a non-empty value gives "False" and hides it, so exactly one of anchor and
        ' spacer is visible in each row.
        fillerImage.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(gridRow.DataItem, "GenericField3").ToString()) = "", "True", "False"))
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control326() As LiteralControl
        Dim trailingText As New LiteralControl(vbCrLf & "                                        ")
        trailingText.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {trailingText, Nothing, 88117, 42, True})
        Return trailingText
    End Function

    ''' <summary>
    ''' Adds the anchor opening, the icon, the anchor closing, the spacer and trailing whitespace,
    ''' in that order. The icon is inside the link and the spacer is outside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control321(ByVal container As Control)
        Dim linkStart As DataBoundLiteralControl = __BuildControl__control322()
        Dim launchImage As Image
        Dim linkEnd As LiteralControl
        Dim fillerImage As Image
        Dim trailingText As LiteralControl
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(linkStart)
        launchImage = __BuildControl__control323()
        parser.AddParsedSubObject(launchImage)
        linkEnd = __BuildControl__control324()
        parser.AddParsedSubObject(linkEnd)
        fillerImage = __BuildControl__control325()
        parser.AddParsedSubObject(fillerImage)
        trailingText = __BuildControl__control326()
        parser.AddParsedSubObject(trailingText)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control320() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control321), Nothing)
        column.DataField = "GenericField3"
        column.UniqueName = "GenericField3URL1"
        column.SortExpression = "GenericField3"
        column.HeaderText = "Field 3"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        ' The header and cells are centered, unlike the other GenericField3 columns, which keep
        ' the default alignment.
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
        Return column
    End Function

    ''' <summary>
    ''' Three static strings and two bound strings render as an anchor with a bound href argument
    ''' and bound link text, closed within the same control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control329() As DataBoundLiteralControl
        Dim urlLink As New DataBoundLiteralControl(3, 2)
        urlLink.TemplateControl = Me
        urlLink.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
        urlLink.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
        urlLink.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
        AddHandler urlLink.DataBinding, AddressOf __DataBind__control329
        Me.__PageInspector_SetTraceData(New Object() {urlLink, Nothing, 88559, 471, False})
        Return urlLink
    End Function

    ''' <summary>
    ''' Fills the hyperlink's script argument and visible text from the current row.
    ''' </summary>
    Public Sub __DataBind__control329(ByVal sender As Object, ByVal e As EventArgs)
        Dim urlLink As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim gridRow As GridItem = CType(urlLink.BindingContainer, GridItem)
        urlLink.SetDataBoundString(0, EncodeForScriptHref(Me.Eval("GenericField3")))
        ' An empty value renders "&nbsp;" as the link text so the anchor still has content;
        ' otherwise the HTML-encoded value is shown. IIf evaluates both branches, so the encoded
        ' value is computed even when it is not used.
        urlLink.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(gridRow.DataItem, "GenericField3").ToString()) Is DBNull.Value Or DataBinder.Eval(gridRow.DataItem, "GenericField3").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField3"))), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' The template holds a single control: the hyperlink markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control328(ByVal container As Control)
        Dim urlLink As DataBoundLiteralControl = __BuildControl__control329()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(urlLink)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control327() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control328), Nothing)
        column.DataField = "GenericField3"
        ' This is the second link-style column for GenericField3; unlike GenericField3URL1, it
        ' shows the value as link text instead of an icon.
        column.UniqueName = "GenericField3URL2"
        column.SortExpression = "GenericField3"
        column.HeaderText = "Field 3"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

#End Region

#Region "  GenericField3 Date Column "

    ''' <summary>
    ''' A plain date column with no template: the grid formats GenericField3 itself, reading it as
    ''' DateTime.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control330() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "GenericField3"
        column.UniqueName = "GenericField3Date"
        column.SortExpression = "GenericField3"
        column.HeaderText = "Field 3"
        column.DataType = GetType(DateTime)
        ' Empty strings in the field become null instead of failing conversion to DateTime.
        column.ConvertEmptyStringToNull = True
        ' The item and header widths match at 140 pixels, and the filter box is narrower at 110
        ' pixels so it fits beside the filter menu in the header cell.
        column.ItemStyle.Width = New Unit(140.0, UnitType.Pixel)
        column.HeaderStyle.Width = New Unit(140.0, UnitType.Pixel)
        column.FilterControlWidth = New Unit(110.0, UnitType.Pixel)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

#End Region

#Region "  GenericField4 Columns "

    ''' <summary>
    ''' Renders the GenericField4 value between two whitespace strings.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control333() As DataBoundLiteralControl
        Dim fieldText As New DataBoundLiteralControl(2, 1)
        fieldText.TemplateControl = Me
        fieldText.SetStaticString(0, vbCrLf & "                                            ")
        fieldText.SetStaticString(1, vbCrLf & "                                        ")
        AddHandler fieldText.DataBinding, AddressOf __DataBind__control333
        Me.__PageInspector_SetTraceData(New Object() {fieldText, Nothing, 89951, 219, False})
        Return fieldText
    End Function

    Public Sub __DataBind__control333(ByVal sender As Object, ByVal e As EventArgs)
        Dim fieldText As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim gridRow As GridItem = CType(fieldText.BindingContainer, GridItem)
        ' For example, "a<b" renders as "a&lt;b", and an empty or DBNull value renders "&nbsp;".
        fieldText.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(gridRow.DataItem, "GenericField4").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField4").ToString())), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' The template holds one bound literal control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control332(ByVal container As Control)
        Dim fieldText As DataBoundLiteralControl = __BuildControl__control333()
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(fieldText)
    End Sub

    ''' <summary>
    ''' A text column for GenericField4 with the same substring filter as the GenericField3 columns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control331() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control332), Nothing)
        column.DataField = "GenericField4"
        column.UniqueName = "GenericField4"
        column.SortExpression = "GenericField4"
        column.HeaderText = "Field 4"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    ''' <summary>
    ''' Leading whitespace placed before the GenericField4 link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control336() As LiteralControl
        Dim leadingText As New LiteralControl(vbCrLf & "                                            ")
        leadingText.TemplateControl = Me
        Me.__PageInspector_SetTraceData(New Object() {leadingText, Nothing, 90617, 46, True})
        Return leadingText
    End Function

    ''' <summary>
    ''' The single bound slot holds the MaskPassword result; unlike the other builders, this one
    ''' assigns no TemplateControl.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control338() As DataBoundLiteralControl
        Dim maskedText As New DataBoundLiteralControl(1, 1)
        AddHandler maskedText.DataBinding, AddressOf __DataBind__control338
        Me.__PageInspector_SetTraceData(New Object() {maskedText, Nothing, 91458, 51, False})
        Return maskedText
    End Function

    Public Sub __DataBind__control338(ByVal sender As Object, ByVal e As EventArgs)
        Dim maskedText As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        Dim gridRow As GridItem = CType(maskedText.BindingContainer, GridItem)
        ' The raw GenericField4 value goes to MaskPassword without HTML encoding.
        maskedText.SetDataBoundString(0, Convert.ToString(MaskPassword(Me.Eval("GenericField4").ToString()), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Mirrors the GenericField3 show/hide link button, differing only in its ID and binding
    ''' handlers, so client script receives "MaskedGenericField4Button" within the client id.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control337() As LinkButton
        Dim maskedButton As New LinkButton()
        maskedButton.TemplateControl = Me
        maskedButton.ApplyStyleSheetSkin(Me)
        maskedButton.ID = "MaskedGenericField4Button"
        maskedButton.CssClass = "wordwrap"
        maskedButton.ToolTip = "Click to Show or Hide Password"
        maskedButton.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
        CType(maskedButton, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
        ' This child supplies the link's inner text, which the click handler passes on as
        ' innerHTML.
        Dim maskedText As DataBoundLiteralControl = __BuildControl__control338()
        Dim parser As IParserAccessor = maskedButton
        parser.AddParsedSubObject(maskedText)
        ' The button's own DataBinding handler runs before the child's binding, as with the
        ' GenericField3 button.
        AddHandler maskedButton.DataBinding, AddressOf __DataBinding__control337
        Me.__PageInspector_SetTraceData(New Object() {maskedButton, Nothing, 90663, 863, False})
        Return maskedButton
    End Function

#End Region

End Class

End Namespace
