Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP

    Partial Public Class passwords_shared_viewpasswords_aspx
        Inherits Global.passwords_Shared_viewpasswords

        Public Sub __DataBind__control273(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            ' IIf evaluates both branches, so the encoded value is computed even for empty cells.
            ' A DBNull field gives "" from ToString, and the cell then renders "&nbsp;" instead of
            ' nothing. A value such as "a<b" renders as "a&lt;b". If the field is Nothing,
            ' ToString throws before either branch is chosen.
            literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField1").ToString())), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' DebuggerNonUserCode makes a Just My Code debugger step over this builder. It runs each
        ''' time the item template is instantiated for a row, adding one fresh literal to that row's
        ''' cell, so no control instance is shared between rows.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Sub __BuildControl__control272(__ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control273()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control271() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            ' The template builder calls __BuildControl__control272 with each row's cell as the
            ' container. Passing Nothing as the extract method means the template hands no two-way
            ' bound values back to the grid.
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control272), Nothing)
            column.DataField = "GenericField1"
            ' DataField, SortExpression and filtering all target GenericField1, but UniqueName
            ' must stay distinct from the other Field 1 columns (GenericField1Password,
            ' GenericField1URL1, GenericField1URL2, GenericField1Date), because the grid
            ' identifies columns by this name.
            column.UniqueName = "GenericField1"
            column.SortExpression = "GenericField1"
            column.HeaderText = "Field 1"
            column.DataType = GetType(String)
            ' With AutoPostBackOnFilter the filter box posts back by itself, and
            ' CurrentFilterFunction Contains turns a typed "mail" into a substring match against
            ' GenericField1.
            column.AutoPostBackOnFilter = True
            column.CurrentFilterFunction = GridKnownFunction.Contains
            Return column
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control276() As LiteralControl
            ' This is only layout whitespace: a line break and 44 spaces rendered before the
            ' masked button in the password cell.
            Dim literal As New LiteralControl(vbCrLf & Space(44))
            literal.TemplateControl = Me
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control278() As DataBoundLiteralControl
            ' The literal has one static slot and one bound slot. The static slot is never set, so
            ' the rendered output is just the bound string written by __DataBind__control278.
            Dim literal As New DataBoundLiteralControl(1, 1)
            AddHandler literal.DataBinding, AddressOf __DataBind__control278
            Return literal
        End Function

        Public Sub __DataBind__control278(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            ' The button's visible text is whatever MaskPassword returns for GenericField1. That
            ' masked text is also the initial innerHTML that the client click handler receives.
            literal.SetDataBoundString(0, Convert.ToString(MaskPassword(Me.Eval("GenericField1").ToString()), CultureInfo.CurrentCulture))
        End Sub

        ''' <summary>
        ''' The button is built once per row by __BuildControl__control275. Its child literal
        ''' (control278) supplies the link text, and its own DataBinding handler sets hiddenValues
        ''' and visibility.
        ''' </summary>
        <DebuggerNonUserCode>
        Private Function __BuildControl__control277() As LinkButton
            Dim button As New LinkButton()
            button.TemplateControl = Me
            button.ApplyStyleSheetSkin(Me)
            button.ID = "MaskedGenericField1Button"
            button.CssClass = "wordwrap"
            button.ToolTip = "Click to Show or Hide Password"
            ' The client handler gets the element id and its current inner HTML. "return false"
            ' cancels the postback the LinkButton would otherwise start, so the click is handled
            ' on the client.
            button.OnClientClick = "initiateShowHidePassword(this.id, this.innerHTML); return false;"
            CType(button, IAttributeAccessor).SetAttribute("Style", "margin-right: 13px; float: left; text-decoration: none; color: #777777; padding-right: 3px;")
            Dim literal As DataBoundLiteralControl = __BuildControl__control278()
            Dim parser As IParserAccessor = button
            parser.AddParsedSubObject(literal)
            ' The handler is attached after the child literal is added. During a row bind the
            ' button's DataBinding fires first, and only then are its children, including
            ' control278, bound.
            AddHandler button.DataBinding, AddressOf __DataBinding__control277
            Return button
        End Function

        Public Sub __DataBinding__control277(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim button As LinkButton = CType(sender, LinkButton)
            container = CType(button.BindingContainer, GridItem)
            ' hiddenValues packs seven slots separated by "¿": PasswordID, encoded Title, an
            ' always-empty slot, the masked value, GetPasswordStrengthText2 of the clear value,
            ' encoded UserName and encoded Description. For example, ID 42, Title "Mail", user
            ' "user1" and no description give "42¿Mail¿¿<masked>¿<strength>¿user1¿". Any consumer
            ' that splits the string depends on this slot order.
            CType(button, IAttributeAccessor).SetAttribute("hiddenValues", Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}¿{5}¿{6}", Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), "", MaskPassword(Me.Eval("GenericField1").ToString()), GetPasswordStrengthText2(Me.Eval("GenericField1").ToString()), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString()), HttpUtility.HtmlEncode(Me.Eval("Description").ToString())), CultureInfo.CurrentCulture))
            ' CBool parses the strings "false" and "true". An empty field yields "false", so the
            ' button is not rendered at all for that row, whereas the clipboard div below is still
            ' rendered and only hidden by CSS.
            button.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "false", "true"))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control279() As DataBoundLiteralControl
            ' Four static pieces interleave with three bound ones: static0, display value,
            ' static1, inner div id, static2, commandargument value, static3.
            Dim literal As New DataBoundLiteralControl(4, 3)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & Space(44) & "<div id=""d_clip_container"" style=""display: ")
            literal.SetStaticString(1, ";"">" & vbCrLf & Space(48) & "<div class=""multiple"" id='")
            literal.SetStaticString(2, "' clipValue="""" commandargument=""")
            literal.SetStaticString(3, """ title=""Copy password to clipboard""></div>" & vbCrLf & Space(44) & "</div>" & vbCrLf & Space(40))
            AddHandler literal.DataBinding, AddressOf __DataBind__control279
            Return literal
        End Function

        Public Sub __DataBind__control279(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            ' The display rule mirrors the button's visibility rule. For example, Field 1 = ""
            ' renders style="display: none;" and any non-empty value renders "block".
            literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
            ' The inner div's id is the row's PasswordID, HTML-encoded through the Object
            ' overload, so ID 42 renders id='42'.
            literal.SetDataBoundString(1, Convert.ToString(HttpUtility.HtmlEncode(Me.Eval("PasswordID")), CultureInfo.CurrentCulture))
            ' commandargument uses a different order from hiddenValues: the column name, Title,
            ' Description, PasswordID, then UserName. For example,
            ' "GenericField1Password¿Mail¿¿42¿user1". clipValue stays empty in the static markup.
            literal.SetDataBoundString(2, Convert.ToString(String.Format("{0}¿{1}¿{2}¿{3}¿{4}", "GenericField1Password", HttpUtility.HtmlEncode(Me.Eval("Title").ToString()), HttpUtility.HtmlEncode(Me.Eval("Description").ToString()), Me.Eval("PasswordID"), HttpUtility.HtmlEncode(Me.Eval("UserName").ToString())), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control275(__ctrl As Control)
            ' Children are added in render order: whitespace, masked button, then clipboard
            ' container. Reordering these calls reorders the cell's HTML.
            Dim leadingLiteral As LiteralControl = __BuildControl__control276()
            Dim maskedButton As LinkButton
            Dim clipLiteral As DataBoundLiteralControl
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(leadingLiteral)
            maskedButton = __BuildControl__control277()
            parser.AddParsedSubObject(maskedButton)
            clipLiteral = __BuildControl__control279()
            parser.AddParsedSubObject(clipLiteral)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control274() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control275), Nothing)
            column.DataField = "GenericField1"
            ' This column reads the same data as the plain column under its own UniqueName.
            ' "GenericField1Password" is also the first token written into commandargument by
            ' __DataBind__control279.
            column.UniqueName = "GenericField1Password"
            column.SortExpression = "GenericField1"
            column.HeaderText = "Field 1"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            column.CurrentFilterFunction = GridKnownFunction.Contains
            Return column
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control282() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            ' Three static pieces surround two bound slots: the quoted argument to
            ' MM_openBrWindow, then the display value that closes the style attribute.
            literal.SetStaticString(0, vbCrLf & Space(41) & "<a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
            literal.SetStaticString(2, ";"">" & vbCrLf & Space(48))
            AddHandler literal.DataBinding, AddressOf __DataBind__control282
            Return literal
        End Function

        Public Sub __DataBind__control282(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(Me.Eval("GenericField1").ToString()).Replace("%", "\u0025")), CultureInfo.CurrentCulture))
            ' The anchor is always rendered; an empty field only hides it with display: none, and
            ' the filler image from control285 shows instead.
            literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control283() As WebControls.Image
            Dim launchImage As New WebControls.Image()
            launchImage.TemplateControl = Me
            launchImage.ApplyStyleSheetSkin(Me)
            launchImage.ID = "LaunchURLImageGen1"
            launchImage.BorderWidth = New Unit(0, UnitType.Pixel)
            launchImage.ImageUrl = "/images/black-internet-16.png"
            CType(launchImage, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
            AddHandler launchImage.DataBinding, AddressOf __DataBinding__control283
            Return launchImage
        End Function

        Public Sub __DataBinding__control283(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim launchImage As WebControls.Image = CType(sender, WebControls.Image)
            container = CType(launchImage.BindingContainer, GridItem)
            ' The title attribute carries the HTML-encoded Field 1 value, so hovering the icon
            ' shows the same text the anchor passes to MM_openBrWindow.
            CType(launchImage, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control284() As LiteralControl
            ' This closes the anchor opened by control282, making the launch image added between
            ' them the link's only content.
            Dim literal As New LiteralControl(vbCrLf & Space(41) & "</a>" & vbCrLf & Space(40))
            literal.TemplateControl = Me
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control285() As WebControls.Image
            Dim fillerImage As New WebControls.Image()
            fillerImage.TemplateControl = Me
            fillerImage.ApplyStyleSheetSkin(Me)
            fillerImage.ID = "URLFillerGen1"
            fillerImage.BorderWidth = New Unit(0, UnitType.Pixel)
            ' The "~" path is resolved against the application root, while the launch icon uses a
            ' site-root path.
            fillerImage.ImageUrl = "~/images/spacer.gif"
            CType(fillerImage, IAttributeAccessor).SetAttribute("title", "")
            AddHandler fillerImage.DataBinding, AddressOf __DataBinding__control285
            Return fillerImage
        End Function

        Public Sub __DataBinding__control285(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim fillerImage As WebControls.Image = CType(sender, WebControls.Image)
            container = CType(fillerImage.BindingContainer, GridItem)
            ' This is the inverse of the anchor's rule: "True" for an empty field. For Field 1 =
            ' "", the anchor gets display: none and the filler shows; for any value, the anchor
            ' shows and the filler is not rendered.
            fillerImage.Visible = CBool(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "True", "False"))
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control286() As LiteralControl
            Dim literal As New LiteralControl(vbCrLf & Space(40))
            literal.TemplateControl = Me
            Return literal
        End Function

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control281(__ctrl As Control)
            Dim anchorLiteral As DataBoundLiteralControl = __BuildControl__control282()
            Dim launchImage As WebControls.Image
            Dim closingLiteral As LiteralControl
            Dim fillerImage As WebControls.Image
            Dim trailingLiteral As LiteralControl
            Dim parser As IParserAccessor = __ctrl
            ' Render order is anchor start, icon, anchor end, filler, trailing whitespace. The
            ' icon must stay between control282 and control284 to remain inside the link.
            parser.AddParsedSubObject(anchorLiteral)
            launchImage = __BuildControl__control283()
            parser.AddParsedSubObject(launchImage)
            closingLiteral = __BuildControl__control284()
            parser.AddParsedSubObject(closingLiteral)
            fillerImage = __BuildControl__control285()
            parser.AddParsedSubObject(fillerImage)
            trailingLiteral = __BuildControl__control286()
            parser.AddParsedSubObject(trailingLiteral)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control280() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control281), Nothing)
            column.DataField = "GenericField1"
            column.UniqueName = "GenericField1URL1"
            column.SortExpression = "GenericField1"
            column.HeaderText = "Field 1"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            column.CurrentFilterFunction = GridKnownFunction.Contains
            ' Both header and cells are centered; among the Field 1 columns, only this one sets
            ' alignment.
            column.HeaderStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
            column.ItemStyle.HorizontalAlign = WebControls.HorizontalAlign.Center
            Return column
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control289() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(3, 2)
            literal.TemplateControl = Me
            ' Two bound slots sit between the static pieces: the script argument inside the href,
            ' and the link text closed by </a>.
            literal.SetStaticString(0, vbCrLf & Space(44) & "<a href=""javascript: MM_openBrWindow('")
            literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & Space(48))
            literal.SetStaticString(2, "</a>" & vbCrLf & Space(40))
            AddHandler literal.DataBinding, AddressOf __DataBind__control289
            Return literal
        End Function

        Public Sub __DataBind__control289(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            literal.SetDataBoundString(0, Convert.ToString(HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(Me.Eval("GenericField1").ToString()).Replace("%", "\u0025")), CultureInfo.CurrentCulture))
            ' An empty field renders "&nbsp;" as the link text; otherwise the HtmlEncode Object
            ' overload encodes the value, so "a&b" shows as "a&amp;b". Or is not short-circuiting,
            ' so both sides are evaluated.
            literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField1").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField1"))), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control288(__ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control289()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control287() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control288), Nothing)
            column.DataField = "GenericField1"
            column.UniqueName = "GenericField1URL2"
            column.SortExpression = "GenericField1"
            column.HeaderText = "Field 1"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            column.CurrentFilterFunction = GridKnownFunction.Contains
            Return column
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control290() As GridDateTimeColumn
            Dim column As New GridDateTimeColumn()
            column.DataField = "GenericField1"
            column.UniqueName = "GenericField1Date"
            column.SortExpression = "GenericField1"
            column.HeaderText = "Field 1"
            ' Although the field also feeds string columns, this column declares DateTime. It
            ' renders GenericField1 with the grid's own date column rather than a template.
            column.DataType = GetType(DateTime)
            column.ConvertEmptyStringToNull = True
            column.ItemStyle.Width = New Unit(140, UnitType.Pixel)
            column.HeaderStyle.Width = New Unit(140, UnitType.Pixel)
            ' The filter box is 110 px inside a 140 px column, leaving 30 px of the header cell
            ' beside it.
            column.FilterControlWidth = New Unit(110, UnitType.Pixel)
            column.AutoPostBackOnFilter = True
            column.CurrentFilterFunction = GridKnownFunction.Contains
            Return column
        End Function

        <DebuggerNonUserCode>
        Private Function __BuildControl__control293() As DataBoundLiteralControl
            Dim literal As New DataBoundLiteralControl(2, 1)
            literal.TemplateControl = Me
            literal.SetStaticString(0, vbCrLf & Space(44))
            literal.SetStaticString(1, vbCrLf & Space(40))
            AddHandler literal.DataBinding, AddressOf __DataBind__control293
            Return literal
        End Function

        Public Sub __DataBind__control293(sender As Object, e As EventArgs)
            Dim container As GridItem
            Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
            container = CType(literal.BindingContainer, GridItem)
            ' This applies the same empty-to-"&nbsp;" rule as the plain Field 1 column, but to
            ' GenericField2.
            literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField2").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Me.Eval("GenericField2").ToString())), CultureInfo.CurrentCulture))
        End Sub

        <DebuggerNonUserCode>
        Private Sub __BuildControl__control292(__ctrl As Control)
            Dim literal As DataBoundLiteralControl = __BuildControl__control293()
            Dim parser As IParserAccessor = __ctrl
            parser.AddParsedSubObject(literal)
        End Sub

        <DebuggerNonUserCode>
        Private Function __BuildControl__control291() As GridTemplateColumn
            Dim column As New GridTemplateColumn()
            ' This plain text column for Field 2 uses the same layout as the Field 1 one, with
            ' control292 adding the single literal from control293 to each row.
            column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control292), Nothing)
            column.DataField = "GenericField2"
            column.UniqueName = "GenericField2"
            column.SortExpression = "GenericField2"
            column.HeaderText = "Field 2"
            column.DataType = GetType(String)
            column.AutoPostBackOnFilter = True
            column.CurrentFilterFunction = GridKnownFunction.Contains
            Return column
        End Function

    End Class

End Namespace
