Option Explicit On

Imports System.Globalization
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports Telerik.Web.UI

Namespace ASP
Partial Public Class passwords_shared_viewpasswords_aspx
    Inherits Global.passwords_Shared_viewpasswords

    ''' <summary>
    ''' Builds the cell templates and column objects for six Telerik grid columns on the shared
    ''' passwords view page: three columns bound to GenericField10, one for AccountType and two for
    ''' URL. Each GridTemplateColumn factory hands a CompiledBindableTemplateBuilder a build method,
    ''' which adds literal and image controls to every cell container in a fixed order. Each of
    ''' those child controls hooks a DataBinding handler that reads the row through its GridItem
    ''' binding container and fills in the href, text, visibility, image path or title. The three
    ''' script links share EncodeForScriptHref. The AccountType cell renders through its own
    ''' delegate, which reads Session("ShowAccountTypeLabel") each time a cell is drawn.
    ''' </summary>
    Public Sub __DataBinding__control465(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        container = CType(img.BindingContainer, GridItem)
        img.Visible = IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField10").ToString()) = "", "True", "False")
    End Sub

    ''' <summary>
    ''' Whitespace-only literal that ends the Field 10 image-cell template, after the filler image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control466() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        ")
        literal.TemplateControl = Me
        Return literal
    End Function

    ''' <summary>
    ''' Fills one GenericField10URL1 cell. AddParsedSubObject appends to the parent's Controls in
    ''' call order, so the order of calls here is the order of the rendered markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control461(ByVal parent As Control)
        Dim linkLiteral As DataBoundLiteralControl = __BuildControl__control462()
        Dim linkImage As System.Web.UI.WebControls.Image
        Dim closingLiteral As LiteralControl
        Dim fillerImage As System.Web.UI.WebControls.Image
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = parent
        parser.AddParsedSubObject(linkLiteral)
        linkImage = __BuildControl__control463()
        parser.AddParsedSubObject(linkImage)
        closingLiteral = __BuildControl__control464()
        parser.AddParsedSubObject(closingLiteral)
        fillerImage = __BuildControl__control465()
        parser.AddParsedSubObject(fillerImage)
        trailingLiteral = __BuildControl__control466()
        parser.AddParsedSubObject(trailingLiteral)
    End Sub

    ''' <summary>
    ''' Field 10 column that shows the templated link and image content, centred in both header and
    ''' cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control460() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        ' The builder runs __BuildControl__control461 for each grid item to populate its cell;
        ' passing Nothing supplies no extraction method, so the template only displays values.
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control461), Nothing)
        column.DataField = "GenericField10"
        column.UniqueName = "GenericField10URL1"
        column.SortExpression = "GenericField10"
        column.HeaderText = "Field 10"
        column.DataType = GetType(String)
        ' Typing in the filter box posts back right away and matches rows whose GenericField10
        ' contains the typed text.
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
        Return column
    End Function

    ''' <summary>
    ''' Three static strings are interleaved with two bound strings: static 0, bound 0, static 1,
    ''' bound 1, static 2. Bound 0 lands inside the quoted MM_openBrWindow('...') argument and bound
    ''' 1 becomes the link text. For a value of 50%, the output is href="javascript:
    ''' MM_openBrWindow('50%25');" followed by the link text 50%.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control469() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
        literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"">" & vbCrLf & "                                                ")
        literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control469
        Return literal
    End Function

    ''' <summary>
    ''' Converts the value with the current culture; Convert.ToString gives an empty string for
    ''' Nothing or DBNull. JavaScriptStringEncode escapes quotes and backslashes so the text stays
    ''' inside the single-quoted script string. Replacing % with %25 comes next because browsers
    ''' percent-decode javascript: URLs before running them, so 50% reaches the script as 50%. HTML
    ''' attribute encoding is applied last, because the outermost context is the double-quoted href
    ''' attribute. Changing this order changes which layer each escape protects.
    ''' </summary>
    Private Shared Function EncodeForScriptHref(ByVal value As Object) As String
        Return HttpUtility.HtmlAttributeEncode(HttpUtility.JavaScriptStringEncode(Convert.ToString(value, CultureInfo.CurrentCulture)).Replace("%", "%25"))
    End Function

    ''' <summary>
    ''' Supplies both bound slots of the GenericField10 link. Eval is resolved against the same row
    ''' as container.DataItem.
    ''' </summary>
    Public Sub __DataBind__control469(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        literal.SetDataBoundString(0, EncodeForScriptHref(Eval("GenericField10")))
        ' An empty field yields &nbsp;, so the anchor still has visible content and the cell does
        ' not collapse; any other value is HTML-encoded before it is written as link text.
        literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "GenericField10").ToString()) Is DBNull.Value Or DataBinder.Eval(container.DataItem, "GenericField10").ToString() = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("GenericField10"))), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' The GenericField10URL2 cell holds just one control, the script link literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control468(ByVal parent As Control)
        Dim linkLiteral As DataBoundLiteralControl = __BuildControl__control469()
        Dim parser As IParserAccessor = parent
        parser.AddParsedSubObject(linkLiteral)
    End Sub

    ''' <summary>
    ''' Same data, sort and filter settings as GenericField10URL1, but with text-only content and
    ''' default alignment.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control467() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control468), Nothing)
        column.DataField = "GenericField10"
        column.UniqueName = "GenericField10URL2"
        column.SortExpression = "GenericField10"
        column.HeaderText = "Field 10"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    ''' <summary>
    ''' Date-typed view of GenericField10. The 110px filter box sits inside the 140px width given to
    ''' the header and the cells.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control470() As GridDateTimeColumn
        Dim column As New GridDateTimeColumn()
        column.DataField = "GenericField10"
        column.UniqueName = "GenericField10Date"
        column.SortExpression = "GenericField10"
        column.HeaderText = "Field 10"
        column.DataType = GetType(DateTime)
        column.ConvertEmptyStringToNull = True
        column.ItemStyle.Width = New Unit(140, UnitType.Pixel)
        column.HeaderStyle.Width = New Unit(140, UnitType.Pixel)
        column.FilterControlWidth = New Unit(110, UnitType.Pixel)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

    ''' <summary>
    ''' Per-row account type icon. ImageUrl and title are left for __DataBinding__control473 to fill
    ''' in.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control473() As System.Web.UI.WebControls.Image
        Dim img As New System.Web.UI.WebControls.Image()
        img.TemplateControl = Me
        img.ApplyStyleSheetSkin(Me)
        img.ID = "AccountTypeImage"
        img.BorderWidth = New Unit(0, UnitType.Pixel)
        CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler img.DataBinding, AddressOf __DataBinding__control473
        Return img
    End Function

    ''' <summary>
    ''' Empty ImageFileName falls back to ~/images/spacer.gif, so every row still renders an image
    ''' of the same form. Otherwise the encoded name is appended to the lookup folder, so visa.png
    ''' becomes ~/images/LookupImages/visa.png. The title is the encoded AccountType, so hovering
    ''' shows the type even when the text label is not rendered.
    ''' </summary>
    Public Sub __DataBinding__control473(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        container = CType(img.BindingContainer, GridItem)
        img.ImageUrl = Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ImageFileName").ToString()) = "", "~/images/spacer.gif", "~/images/LookupImages/" & HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "ImageFileName").ToString())), CultureInfo.CurrentCulture)
        CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "AccountType").ToString()), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Two static slots and one bound slot. Slot 0 is never set, so output begins with the bound
    ''' account type text, followed by slot 1's space and line break.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control474() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(1, " " & vbCrLf & "                                            ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control474
        Return literal
    End Function

    ''' <summary>
    ''' Empty AccountType yields &amp;nbsp; in place of blank text; any other value is written
    ''' HTML-encoded.
    ''' </summary>
    Public Sub __DataBind__control474(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        literal.SetDataBoundString(0, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "AccountType").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "AccountType").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("AccountType"))), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' The image is added first and the label second, and __Render__control472 relies on that by
    ''' index. Setting the render delegate replaces default child rendering, so only what that
    ''' method writes appears in the cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control472(ByVal parent As Control)
        Dim typeImage As System.Web.UI.WebControls.Image = __BuildControl__control473()
        Dim typeLiteral As DataBoundLiteralControl
        Dim parser As IParserAccessor = parent
        parser.AddParsedSubObject(typeImage)
        typeLiteral = __BuildControl__control474()
        parser.AddParsedSubObject(typeLiteral)
        parent.SetRenderMethodDelegate(New RenderMethod(AddressOf __Render__control472))
    End Sub

    ''' <summary>
    ''' Always writes the image at Controls(0). The label at Controls(1) is written only when the
    ''' session value compares equal to True. An unset key compares as False under late binding, so
    ''' the label stays hidden by default. The check runs at render time for each row.
    ''' </summary>
    Private Sub __Render__control472(ByVal writer As HtmlTextWriter, ByVal parameterContainer As Control)
        writer.Write(vbCrLf & "                                            ")
        parameterContainer.Controls(0).RenderControl(writer)
        writer.Write(vbCrLf & "                                            ")
        If Session("ShowAccountTypeLabel") = True Then
            parameterContainer.Controls(1).RenderControl(writer)
        End If
    End Sub

    ''' <summary>
    ''' AllowFiltering = False gives this column no filter box, so its filter settings take effect
    ''' only if filtering is switched back on.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control471() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control472), Nothing)
        column.DataField = "AccountType"
        column.UniqueName = "AccountType"
        column.SortExpression = "AccountType"
        column.HeaderText = "Account Type"
        column.DataType = GetType(String)
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        column.AllowFiltering = False
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Left
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Left
        Return column
    End Function

    ''' <summary>
    ''' Opens an anchor but does not close it; the closing &lt;/a&gt; comes from
    ''' __BuildControl__control479, so the launch image added between them becomes the clickable
    ''' link content. The bound display value lets a row with no URL hide the whole link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control477() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                         <a href=""javascript: MM_openBrWindow('")
        literal.SetStaticString(1, "');"" onmouseover=""status=''; return true;"" style=""display: ")
        literal.SetStaticString(2, ";"">" & vbCrLf & "                                                ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control477
        Return literal
    End Function

    ''' <summary>
    ''' Bound 0 is the script-encoded URL for MM_openBrWindow. Bound 1 is none for an empty URL and
    ''' block otherwise, which becomes the anchor's CSS display value.
    ''' </summary>
    Public Sub __DataBind__control477(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        literal.SetDataBoundString(0, EncodeForScriptHref(Eval("URL")))
        literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) = "", "none", "block"), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Fixed icon inside the URL anchor. Its root-relative path is used as written, unlike the ~
    ''' paths used elsewhere.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control478() As System.Web.UI.WebControls.Image
        Dim img As New System.Web.UI.WebControls.Image()
        img.TemplateControl = Me
        img.ApplyStyleSheetSkin(Me)
        img.ID = "LaunchURLImage"
        img.BorderWidth = New Unit(0, UnitType.Pixel)
        img.ImageUrl = "/images/black-internet-16.png"
        CType(img, IAttributeAccessor).SetAttribute("Style", "vertical-align: text-top;")
        AddHandler img.DataBinding, AddressOf __DataBinding__control478
        Return img
    End Function

    ''' <summary>
    ''' The title shows the row's encoded URL on hover, since the icon itself shows no address.
    ''' </summary>
    Public Sub __DataBinding__control478(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        container = CType(img.BindingContainer, GridItem)
        CType(img, IAttributeAccessor).SetAttribute("title", Convert.ToString(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Closes the anchor opened by __BuildControl__control477; it must stay after the launch image.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control479() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                         </a>" & vbCrLf & "                                        ")
        literal.TemplateControl = Me
        Return literal
    End Function

    ''' <summary>
    ''' Spacer placeholder with an empty title, used in rows that have no URL.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control480() As System.Web.UI.WebControls.Image
        Dim img As New System.Web.UI.WebControls.Image()
        img.TemplateControl = Me
        img.ApplyStyleSheetSkin(Me)
        img.ID = "URLFiller"
        img.BorderWidth = New Unit(0, UnitType.Pixel)
        img.ImageUrl = "~/images/spacer.gif"
        CType(img, IAttributeAccessor).SetAttribute("title", "")
        AddHandler img.DataBinding, AddressOf __DataBinding__control480
        Return img
    End Function

    ''' <summary>
    ''' Shown only when the URL is empty, the case in which the anchor is set to display:none. Every
    ''' row therefore shows exactly one of the icon link or the spacer. The "True"/"False" strings
    ''' from IIf are converted to Boolean on assignment.
    ''' </summary>
    Public Sub __DataBinding__control480(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim img As System.Web.UI.WebControls.Image = CType(sender, System.Web.UI.WebControls.Image)
        container = CType(img.BindingContainer, GridItem)
        img.Visible = IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) = "", "True", "False")
    End Sub

    ''' <summary>
    ''' Trailing whitespace literal that ends the URLColumn cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control481() As LiteralControl
        Dim literal As New LiteralControl(vbCrLf & "                                        ")
        literal.TemplateControl = Me
        Return literal
    End Function

    ''' <summary>
    ''' The anchor spans three controls: the opening literal, the launch image and the closing
    ''' literal. Reordering these calls would break the markup or move the filler inside the link.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control476(ByVal parent As Control)
        Dim linkLiteral As DataBoundLiteralControl = __BuildControl__control477()
        Dim launchImage As System.Web.UI.WebControls.Image
        Dim closingLiteral As LiteralControl
        Dim fillerImage As System.Web.UI.WebControls.Image
        Dim trailingLiteral As LiteralControl
        Dim parser As IParserAccessor = parent
        parser.AddParsedSubObject(linkLiteral)
        launchImage = __BuildControl__control478()
        parser.AddParsedSubObject(launchImage)
        closingLiteral = __BuildControl__control479()
        parser.AddParsedSubObject(closingLiteral)
        fillerImage = __BuildControl__control480()
        parser.AddParsedSubObject(fillerImage)
        trailingLiteral = __BuildControl__control481()
        parser.AddParsedSubObject(trailingLiteral)
    End Sub

    ''' <summary>
    ''' Icon-style URL column that starts hidden (Visible = False), so the grid does not render it
    ''' until it is made visible.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control475() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control476), Nothing)
        column.UniqueName = "URLColumn"
        column.DataField = "URL"
        column.SortExpression = "URL"
        column.HeaderText = "URL"
        column.HeaderStyle.HorizontalAlign = HorizontalAlign.Center
        column.ItemStyle.HorizontalAlign = HorizontalAlign.Center
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        column.Visible = False
        Return column
    End Function

    ''' <summary>
    ''' Same link markup as the Field 10 text link, plus word-break:break-all so that long URLs with
    ''' no spaces wrap inside the cell.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control484() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(3, 2)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            <a href=""javascript: MM_openBrWindow('")
        literal.SetStaticString(1, "');"" class=""GridHyperlink"" onmouseover=""status=''; return true;"" style=""word-break:break-all;"">" & vbCrLf & "                                                ")
        literal.SetStaticString(2, "</a>" & vbCrLf & "                                        ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control484
        Return literal
    End Function

    ''' <summary>
    ''' Bound 0 fills the script argument and bound 1 the link text; an empty URL yields &amp;nbsp;,
    ''' otherwise the encoded URL is shown.
    ''' </summary>
    Public Sub __DataBind__control484(ByVal sender As Object, ByVal e As EventArgs)
        Dim container As GridItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        container = CType(literal.BindingContainer, GridItem)
        literal.SetDataBoundString(0, EncodeForScriptHref(Eval("URL")))
        literal.SetDataBoundString(1, Convert.ToString(IIf(HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) Is DBNull.Value Or HttpUtility.HtmlEncode(DataBinder.Eval(container.DataItem, "URL").ToString()) = "", "&nbsp;", HttpUtility.HtmlEncode(Eval("URL"))), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' The URL text cell holds just one control, the link literal.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control483(ByVal parent As Control)
        Dim linkLiteral As DataBoundLiteralControl = __BuildControl__control484()
        Dim parser As IParserAccessor = parent
        parser.AddParsedSubObject(linkLiteral)
    End Sub

    ''' <summary>
    ''' Visible text URL column. Its UniqueName differs from URLColumn, which lets the grid tell the
    ''' two URL columns apart.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control482() As GridTemplateColumn
        Dim column As New GridTemplateColumn()
        column.ItemTemplate = New CompiledBindableTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control483), Nothing)
        column.UniqueName = "URL"
        column.DataField = "URL"
        column.SortExpression = "URL"
        column.HeaderText = "URL"
        column.AutoPostBackOnFilter = True
        column.CurrentFilterFunction = GridKnownFunction.Contains
        Return column
    End Function

End Class
End Namespace
